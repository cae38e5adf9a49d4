Partial Friend NotInheritable Class ConfigurationForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are WithEvents fields, so any Handles clause on one of these names follows the field.
    ''' Assigning a new control moves those handlers to it and detaches them from the old control.
    ''' </summary>
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button1 As Button
    ''' <summary>
    ''' The class is Friend, so these Public fields can still be reached only from within this
    ''' assembly. Making them Friend would not hide them from any other assembly.
    ''' </summary>
    Public WithEvents Button2 As Button
    Public WithEvents Button3 As Button
    Public WithEvents CheckBox1 As CheckBox
    Public WithEvents TextBox1 As TextBox
    Public WithEvents Button4 As Button
    Public WithEvents GroupBox1 As GroupBox
    Public WithEvents CheckBox2 As CheckBox
    Public WithEvents CheckBox3 As CheckBox
    Public WithEvents CheckBox4 As CheckBox
    Public WithEvents CheckBox5 As CheckBox
    Public WithEvents CheckBox6 As CheckBox
    Public WithEvents CheckBox7 As CheckBox
    Public WithEvents CheckBox8 As CheckBox
    Public WithEvents GroupBox2 As GroupBox
    Public WithEvents CheckBox9 As CheckBox
    Public WithEvents CheckBox10 As CheckBox
    Public WithEvents CheckBox11 As CheckBox
    Public WithEvents CheckBox12 As CheckBox
    Public WithEvents CheckBox13 As CheckBox
    Public WithEvents CheckBox14 As CheckBox
    Public WithEvents CheckBox15 As CheckBox
    Public WithEvents CheckBox16 As CheckBox
    Public WithEvents CheckBox17 As CheckBox
    Public WithEvents CheckBox18 As CheckBox
    Public WithEvents CheckBox19 As CheckBox
    Public WithEvents CheckBox20 As CheckBox
    Public WithEvents GroupBox3 As GroupBox
    Public WithEvents CheckBox21 As CheckBox
    Public WithEvents CheckBox22 As CheckBox
    Public WithEvents CheckBox23 As CheckBox
    Public WithEvents CheckBox24 As CheckBox
    Public WithEvents GroupBox4 As GroupBox
    Public WithEvents CheckBox25 As CheckBox
    Public WithEvents CheckBox26 As CheckBox
    Public WithEvents CheckBox27 As CheckBox
    Public WithEvents GroupBox5 As GroupBox
    Public WithEvents CheckBox28 As CheckBox
    Public WithEvents CheckBox29 As CheckBox
    Public WithEvents CheckBox30 As CheckBox
    Public WithEvents GroupBox6 As GroupBox
    Public WithEvents TextBox2 As TextBox
    Public WithEvents TextBox3 As TextBox
    Public WithEvents TextBox4 As TextBox
    Public WithEvents TextBox5 As TextBox
    Public WithEvents TextBox6 As TextBox
    Public WithEvents Label1 As Label
    Public WithEvents Label2 As Label
    Public WithEvents Label3 As Label
    Public WithEvents Label4 As Label
    Public WithEvents Label5 As Label
    Public WithEvents GroupBox7 As GroupBox
    Public WithEvents ComboBox1 As ComboBox
    Public WithEvents ComboBox2 As ComboBox
    Public WithEvents ComboBox3 As ComboBox
    Public WithEvents ComboBox4 As ComboBox
    Public WithEvents ComboBox5 As ComboBox
End Class
