Partial Friend NotInheritable Class OptionsForm3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these fields. Assigning another control to a field
    ''' moves its handlers to that control, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents MainPanel As Panel
    Friend WithEvents ConfirmButton As Button
    ''' <summary>
    ''' Shadows hides Form.CancelButton, so Me.CancelButton refers to this button, not the property
    ''' that binds the Esc key. Setting that binding needs MyBase.CancelButton.
    ''' </summary>
    Public Shadows WithEvents CancelButton As Button
    ''' <summary>
    ''' Public reaches no further than Friend here, because the enclosing class is Friend.
    ''' </summary>
    Public WithEvents ResetButton As Button
    Public WithEvents OptionCheckBox01 As CheckBox
    Public WithEvents OptionGroup01 As GroupBox
    Public WithEvents InputTextBox01 As TextBox
    Public WithEvents InputTextBox02 As TextBox
    Public WithEvents InputTextBox03 As TextBox
    Public WithEvents InputTextBox04 As TextBox
    Public WithEvents InputTextBox05 As TextBox
    Public WithEvents SecondTextBox6 As TextBox
    Public WithEvents CaptionLabel01 As Label
    Public WithEvents CaptionLabel02 As Label
    Public WithEvents CaptionLabel03 As Label
    Public WithEvents SecondLabel4 As Label
    Public WithEvents CaptionLabel05 As Label
    Public WithEvents CaptionLabel06 As Label
    Public WithEvents OptionGroup02 As GroupBox
    Public WithEvents OptionCheckBox02 As CheckBox
    Public WithEvents OptionCheckBox03 As CheckBox
    Public WithEvents OptionCheckBox04 As CheckBox
    Public WithEvents OptionCheckBox05 As CheckBox
    Public WithEvents OptionCheckBox06 As CheckBox
    Public WithEvents OptionCheckBox07 As CheckBox
    Public WithEvents OptionCheckBox08 As CheckBox
    Public WithEvents OptionGroup03 As GroupBox
    Public WithEvents OptionCheckBox09 As CheckBox
    Public WithEvents FourthCheckBox2 As CheckBox
    Public WithEvents OptionCheckBox11 As CheckBox
    Public WithEvents OptionCheckBox12 As CheckBox
    Public WithEvents OptionCheckBox13 As CheckBox
    Public WithEvents OptionCheckBox14 As CheckBox
    Public WithEvents OptionCheckBox15 As CheckBox
    Public WithEvents OptionCheckBox16 As CheckBox
    Public WithEvents OptionCheckBox17 As CheckBox
    Public WithEvents OptionCheckBox18 As CheckBox
    Public WithEvents OptionCheckBox19 As CheckBox
    Public WithEvents OptionCheckBox20 As CheckBox
    Public WithEvents OptionGroup04 As GroupBox
    Public WithEvents OptionCheckBox21 As CheckBox
    Public WithEvents OptionCheckBox22 As CheckBox
    Public WithEvents OptionCheckBox23 As CheckBox
    Public WithEvents OptionCheckBox24 As CheckBox
    Public WithEvents OptionGroup05 As GroupBox
    Public WithEvents OptionCheckBox25 As CheckBox
    Public WithEvents OptionCheckBox26 As CheckBox
    Public WithEvents OptionCheckBox27 As CheckBox
    Public WithEvents OptionGroup06 As GroupBox
    Public WithEvents OptionCheckBox28 As CheckBox
    Public WithEvents OptionCheckBox29 As CheckBox
    Public WithEvents OptionCheckBox30 As CheckBox
    Public WithEvents OptionGroup07 As GroupBox
    Public WithEvents InputTextBox07 As TextBox
    Public WithEvents InputTextBox08 As TextBox
    Public WithEvents InputTextBox09 As TextBox
    Public WithEvents InputTextBox10 As TextBox
    Public WithEvents InputTextBox11 As TextBox
    Public WithEvents CaptionLabel07 As Label
    Public WithEvents CaptionLabel08 As Label
    Public WithEvents CaptionLabel09 As Label
    Public WithEvents CaptionLabel10 As Label
    Public WithEvents CaptionLabel11 As Label
End Class
