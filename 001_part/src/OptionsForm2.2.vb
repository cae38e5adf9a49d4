Partial Class OptionsForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shadows hides Form.CancelButton, so Me.CancelButton and any outside reference reach this
    ''' Button, not the form's Esc-key property. That property can only be set through
    ''' MyBase.CancelButton.
    ''' </summary>
    Public Shadows WithEvents CancelButton As Button
    ''' <summary>
    ''' Except FooterPanel and OkButton, which are Friend, these fields are Public, so code outside
    ''' this assembly can also read and replace them.
    ''' </summary>
    Public WithEvents ApplyButton As Button
    Public WithEvents OptionCheck01 As CheckBox
    Public WithEvents OptionGroup01 As GroupBox
    Public WithEvents OptionCheck02 As CheckBox
    Public WithEvents OptionCheck03 As CheckBox
    Public WithEvents OptionCheck04 As CheckBox
    Public WithEvents OptionCheck05 As CheckBox
    Public WithEvents OptionCheck06 As CheckBox
    Public WithEvents OptionCheck07 As CheckBox
    Public WithEvents OptionCheck08 As CheckBox
    Public WithEvents OptionGroup02 As GroupBox
    Public WithEvents OptionCheck09 As CheckBox
    Public WithEvents OptionCheck10 As CheckBox
    Public WithEvents OptionCheck11 As CheckBox
    Public WithEvents OptionCheck12 As CheckBox
    Public WithEvents OptionCheck13 As CheckBox
    Public WithEvents OptionCheck14 As CheckBox
    Public WithEvents OptionCheck15 As CheckBox
    Public WithEvents OptionCheck16 As CheckBox
    Public WithEvents OptionCheck17 As CheckBox
    Public WithEvents OptionCheck18 As CheckBox
    Public WithEvents OptionCheck19 As CheckBox
    Public WithEvents OptionCheck20 As CheckBox
    Public WithEvents OptionGroup03 As GroupBox
    Public WithEvents OptionCheck21 As CheckBox
    Public WithEvents OptionCheck22 As CheckBox
    Public WithEvents OptionCheck23 As CheckBox
    Public WithEvents OptionGroup04 As GroupBox
    Public WithEvents OptionCheck24 As CheckBox
    Public WithEvents OptionCheck25 As CheckBox
    Public WithEvents OptionCheck26 As CheckBox
    Public WithEvents OptionGroup05 As GroupBox
    Public WithEvents OptionCheck27 As CheckBox
    Public WithEvents OptionCheck28 As CheckBox
    Public WithEvents OptionCheck29 As CheckBox
    Public WithEvents OptionGroup06 As GroupBox
    Public WithEvents ValueBox01 As TextBox
    Public WithEvents ValueBox02 As TextBox
    Public WithEvents ValueBox03 As TextBox
    Public WithEvents ValueBox04 As TextBox
    Public WithEvents ValueBox05 As TextBox
    Public WithEvents ValueLabel01 As Label
    Public WithEvents ValueLabel02 As Label
    Public WithEvents ValueLabel03 As Label
    Public WithEvents ValueLabel04 As Label
    Public WithEvents ValueLabel05 As Label
    Public WithEvents OptionGroup07 As GroupBox
    Public WithEvents ChoiceCombo01 As ComboBox
    Public WithEvents ChoiceCombo02 As ComboBox
    Public WithEvents ChoiceCombo03 As ComboBox
    Public WithEvents ChoiceCombo04 As ComboBox
    Public WithEvents ChoiceCombo05 As ComboBox
    Public WithEvents ActionButton01 As Button
    Public WithEvents ActionButton02 As Button
    Public WithEvents ActionButton03 As Button
End Class
