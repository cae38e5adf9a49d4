<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class DatabaseQueryForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Public ToolTipHelper As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' WithEvents lets handlers in other parts of this partial class attach through Handles
    ''' clauses.
    ''' </summary>
    Public WithEvents MainTextBox As System.Windows.Forms.TextBox
    Public WithEvents MainLabel As System.Windows.Forms.Label
    Public WithEvents SecondLabel As System.Windows.Forms.Label
    Public WithEvents ThirdLabel As System.Windows.Forms.Label
    Public WithEvents FourthLabel As System.Windows.Forms.Label
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    Friend WithEvents ThirdButton As System.Windows.Forms.Button
    Friend WithEvents FirstCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Section1 As System.Windows.Forms.GroupBox
    Friend WithEvents Section1Option1 As System.Windows.Forms.CheckBox
    Friend WithEvents Section1Option2 As System.Windows.Forms.CheckBox
    Friend WithEvents Section1Option3 As System.Windows.Forms.CheckBox
    Friend WithEvents Section1Option4 As System.Windows.Forms.CheckBox
    Friend WithEvents Section1Option5 As System.Windows.Forms.CheckBox
    Friend WithEvents Section1Option6 As System.Windows.Forms.CheckBox
    Friend WithEvents Section1Option7 As System.Windows.Forms.CheckBox
    Friend WithEvents Section2 As System.Windows.Forms.GroupBox
    Friend WithEvents Section2Option1 As System.Windows.Forms.CheckBox
    Friend WithEvents Section2Option2 As System.Windows.Forms.CheckBox
    Friend WithEvents Section2Option3 As System.Windows.Forms.CheckBox
    Friend WithEvents Section2Option4 As System.Windows.Forms.CheckBox
    Friend WithEvents Section2Option5 As System.Windows.Forms.CheckBox
    Friend WithEvents Section2Option6 As System.Windows.Forms.CheckBox
    Friend WithEvents Section2Option7 As System.Windows.Forms.CheckBox
    Friend WithEvents Section2Option8 As System.Windows.Forms.CheckBox
    Friend WithEvents Section2Option9 As System.Windows.Forms.CheckBox
    Friend WithEvents Section2Option10 As System.Windows.Forms.CheckBox
    Friend WithEvents Section2Option11 As System.Windows.Forms.CheckBox
    Friend WithEvents Section2Option12 As System.Windows.Forms.CheckBox
    Friend WithEvents Section3 As System.Windows.Forms.GroupBox
    Friend WithEvents Section3Option1 As System.Windows.Forms.CheckBox
    Friend WithEvents Section3Option2 As System.Windows.Forms.CheckBox
    Friend WithEvents Section3Option3 As System.Windows.Forms.CheckBox
    Friend WithEvents Section3Option4 As System.Windows.Forms.CheckBox
    Friend WithEvents Section4 As System.Windows.Forms.GroupBox
    Friend WithEvents Section4Option1 As System.Windows.Forms.CheckBox
    Friend WithEvents Section4Option2 As System.Windows.Forms.CheckBox
    Friend WithEvents Section4Option3 As System.Windows.Forms.CheckBox
    Friend WithEvents Section5 As System.Windows.Forms.GroupBox
    Friend WithEvents Section5Option1 As System.Windows.Forms.CheckBox
    Friend WithEvents Section5Option2 As System.Windows.Forms.CheckBox
    Friend WithEvents Section5Option3 As System.Windows.Forms.CheckBox
    Friend WithEvents Section6 As System.Windows.Forms.GroupBox
    Friend WithEvents Section6TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Section6TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Section6TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Section6TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Section6TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Section6Label1 As System.Windows.Forms.Label
    Friend WithEvents Section6Label2 As System.Windows.Forms.Label
    Friend WithEvents Section6Label3 As System.Windows.Forms.Label
    Friend WithEvents Section6Label4 As System.Windows.Forms.Label
    Friend WithEvents Section6Label5 As System.Windows.Forms.Label
    Friend WithEvents Section7 As System.Windows.Forms.GroupBox
    Friend WithEvents Section7ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Section7ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Section7ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Section7ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Section7ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Section7Button1 As System.Windows.Forms.Button
    Friend WithEvents Section7Button2 As System.Windows.Forms.Button
    Friend WithEvents Section7Button3 As System.Windows.Forms.Button
    Friend WithEvents Section7Button4 As System.Windows.Forms.Button
    Friend WithEvents Section7Label1 As System.Windows.Forms.Label
    Friend WithEvents Section7Label2 As System.Windows.Forms.Label
    Friend WithEvents Section7Label3 As System.Windows.Forms.Label
    Friend WithEvents Section7Label4 As System.Windows.Forms.Label
    Friend WithEvents Section7Label5 As System.Windows.Forms.Label
    Friend WithEvents Section8 As System.Windows.Forms.GroupBox
    Friend WithEvents Section8Option1 As System.Windows.Forms.CheckBox
    Friend WithEvents Section8Option2 As System.Windows.Forms.CheckBox
    Friend WithEvents Section9 As System.Windows.Forms.GroupBox
    Friend WithEvents Section9RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Section9RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Section10 As System.Windows.Forms.GroupBox
    Friend WithEvents Section10TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Section10TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Section10TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Section10Label1 As System.Windows.Forms.Label
    Friend WithEvents Section10Label2 As System.Windows.Forms.Label
    Friend WithEvents Section10Label3 As System.Windows.Forms.Label
    Friend WithEvents Section11 As System.Windows.Forms.GroupBox
    Friend WithEvents Section11TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Section11Label As System.Windows.Forms.Label

    ''' <summary>
    ''' These ADODB objects are created as soon as the form is constructed, before any handler runs.
    ''' They are not added to _components, so the Dispose override below does not close them.
    ''' </summary>
    Private _connection As ADODB.Connection = New ADODB.Connection
    Private _command As ADODB.Command = New ADODB.Command
    Private _recordset As ADODB.Recordset = New ADODB.Recordset
    ''' <summary>
    ''' Dim at class level makes these fields Private. Both start as False until code sets them.
    ''' </summary>
    Dim _isLoaded, _isDirty As Boolean
    ''' <summary>
    ''' These six strings start as Nothing, not as empty strings, until something assigns them.
    ''' </summary>
    Private _connectionString, _tableName, _queryText, _statusText, _filePath, _outputPath As String

    ''' <summary>
    ''' Declare Ansi converts string arguments to the system ANSI code page before the call.
    ''' Characters outside that code page cannot reach the shell unchanged.
    ''' </summary>
    Private Declare Ansi Function ShellExecuteA Lib "shell32.dll" (ByVal hwnd As Integer, ByRef lpOperation As String, ByRef lpFile As String, ByRef lpParameters As String, ByRef lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    ''' <summary>
    ''' The Win32 call returns nonzero on success and zero on failure.
    ''' </summary>
    Private Declare Ansi Function CloseServiceHandle Lib "advapi32.dll" (ByVal hSCObject As Integer) As Integer

    ''' <summary>
    ''' With Just My Code on, the debugger steps over this constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()

        ' It calls the Designer of Visual Basic.net
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call. From a finalizer it is False, and
        ' managed objects must not be touched then.
        If disposing Then
            ' This guards the case where InitializeComponent never created a container.
            If _components IsNot Nothing Then
                _components.Dispose()
            End If
        End If
        ' The base call comes last, so the form's own resources are released after its components.
        ' It runs whether disposing is True or False.
        MyBase.Dispose(disposing)
    End Sub
End Class
