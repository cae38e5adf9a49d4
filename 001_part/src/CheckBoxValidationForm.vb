' Declares the controls, data-access objects and public setting fields of a Windows Forms dialog,
' with its construction and disposal. The constructor runs the field initializers and then calls
' InitializeComponent. The ADODB connection, command and recordset are created with the form but
' not opened here. The public Setting and Flag fields are the only non-control state that code
' outside the class can read or assign. Dispose releases the component container and then defers
' to the base Form.
Imports ADODB

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class CheckBoxValidationForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' HelpToolTip is the only control field here without WithEvents, so no Handles clause can bind
    ''' to its events.
    ''' </summary>
    Public HelpToolTip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Although these fields are Public, the class is Friend, so nothing outside this assembly can
    ''' reach them.
    ''' </summary>
    Public WithEvents _textBox01 As System.Windows.Forms.TextBox
    Public WithEvents _label01 As System.Windows.Forms.Label
    Public WithEvents _label02 As System.Windows.Forms.Label
    Public WithEvents _label03 As System.Windows.Forms.Label
    Public WithEvents _label04 As System.Windows.Forms.Label
    ''' <summary>
    ''' The remaining controls are Friend, which in a Friend class gives the same reach as the
    ''' Public fields above.
    ''' </summary>
    Friend WithEvents _mainPanel As System.Windows.Forms.Panel
    Friend WithEvents _button01 As System.Windows.Forms.Button
    Friend WithEvents _button02 As System.Windows.Forms.Button
    Friend WithEvents _button03 As System.Windows.Forms.Button
    Friend WithEvents _checkBox01 As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox01 As System.Windows.Forms.GroupBox
    Friend WithEvents _checkBox02 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox03 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox04 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox05 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox06 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox07 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox08 As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox02 As System.Windows.Forms.GroupBox
    Friend WithEvents _checkBox09 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox03 As System.Windows.Forms.GroupBox
    Friend WithEvents _checkBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox04 As System.Windows.Forms.GroupBox
    Friend WithEvents _checkBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox05 As System.Windows.Forms.GroupBox
    Friend WithEvents _checkBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox06 As System.Windows.Forms.GroupBox
    Friend WithEvents _textBox02 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox03 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox04 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox05 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox06 As System.Windows.Forms.TextBox
    Friend WithEvents _label05 As System.Windows.Forms.Label
    Friend WithEvents _label06 As System.Windows.Forms.Label
    Friend WithEvents _label07 As System.Windows.Forms.Label
    Friend WithEvents _label08 As System.Windows.Forms.Label
    Friend WithEvents _label09 As System.Windows.Forms.Label
    Friend WithEvents _groupBox07 As System.Windows.Forms.GroupBox
    Friend WithEvents _comboBox01 As System.Windows.Forms.ComboBox
    Friend WithEvents _comboBox02 As System.Windows.Forms.ComboBox
    Friend WithEvents _comboBox03 As System.Windows.Forms.ComboBox
    Friend WithEvents _comboBox04 As System.Windows.Forms.ComboBox
    Friend WithEvents _comboBox05 As System.Windows.Forms.ComboBox
    Friend WithEvents _button04 As System.Windows.Forms.Button
    Friend WithEvents _button05 As System.Windows.Forms.Button
    Friend WithEvents _button06 As System.Windows.Forms.Button
    Friend WithEvents _button07 As System.Windows.Forms.Button
    Friend WithEvents _label10 As System.Windows.Forms.Label
    Friend WithEvents _label11 As System.Windows.Forms.Label
    Friend WithEvents _label12 As System.Windows.Forms.Label
    Friend WithEvents _label13 As System.Windows.Forms.Label
    Friend WithEvents _label14 As System.Windows.Forms.Label
    Friend WithEvents _groupBox08 As System.Windows.Forms.GroupBox
    Friend WithEvents _checkBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox09 As System.Windows.Forms.GroupBox
    Friend WithEvents _radioButton01 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton02 As System.Windows.Forms.RadioButton
    Friend WithEvents _groupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents _textBox07 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox08 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox09 As System.Windows.Forms.TextBox
    Friend WithEvents _label15 As System.Windows.Forms.Label
    Friend WithEvents _label16 As System.Windows.Forms.Label
    Friend WithEvents _label17 As System.Windows.Forms.Label
    Friend WithEvents _groupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents _label18 As System.Windows.Forms.Label
    Friend WithEvents _textBox10 As System.Windows.Forms.TextBox
    Friend WithEvents _label19 As System.Windows.Forms.Label
    Friend WithEvents _comboBox06 As System.Windows.Forms.ComboBox
    Friend WithEvents _label20 As System.Windows.Forms.Label
    Friend WithEvents _textBox11 As System.Windows.Forms.TextBox
    Friend WithEvents _label21 As System.Windows.Forms.Label
    Friend WithEvents _label22 As System.Windows.Forms.Label
    Friend WithEvents _comboBox07 As System.Windows.Forms.ComboBox
    Friend WithEvents _comboBox08 As System.Windows.Forms.ComboBox
    Friend WithEvents _textBox12 As System.Windows.Forms.TextBox
    Friend WithEvents _button08 As System.Windows.Forms.Button
    Friend WithEvents _button09 As System.Windows.Forms.Button
    Friend WithEvents _comboBox09 As System.Windows.Forms.ComboBox
    Friend WithEvents _comboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents _comboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents _button10 As System.Windows.Forms.Button
    Friend WithEvents _label23 As System.Windows.Forms.Label
    Friend WithEvents _label24 As System.Windows.Forms.Label
    Friend WithEvents _label25 As System.Windows.Forms.Label
    Friend WithEvents _label26 As System.Windows.Forms.Label

    ' SQL Connection & Recordset
    Private _dbConnection As Connection = New ConnectionClass
    ''' <summary>
    ''' Field initializers run inside New before InitializeComponent, so these three objects exist
    ''' before any control does. A new ADODB Command has no ActiveConnection, so one must be set
    ''' before it can execute.
    ''' </summary>
    Private _dbCommand As Command = New CommandClass
    ''' <summary>
    ''' A new Recordset starts closed, so its fields cannot be read until it is opened.
    ''' </summary>
    Private _dbRecordset As Recordset = New RecordsetClass
    ''' <summary>
    ''' Starts as False; only code in this class can change it.
    ''' </summary>
    Private _isBusy As Boolean
    ''' <summary>
    ''' This flag is separate from the Connection's own State property, so it reflects only what
    ''' this class has assigned, not whether the connection is really open.
    ''' </summary>
    Private _isConnected As Boolean
    ''' <summary>
    ''' These string fields start as Nothing rather than an empty string, so a value that was never
    ''' set must be checked with IsNothing or String.IsNullOrEmpty.
    ''' </summary>
    Private _stringValue01 As String
    Private _stringValue02 As String
    Private _stringValue03 As String
    Private _stringValue04 As String
    Private _stringValue05 As String
    Private _stringValue06 As String
    Private _stringValue07 As String
    Private _stringValue08 As String
    Private _stringValue09 As String

    ''' <summary>
    ''' Callers can assign these fields before or after showing the form. Any setting that is never
    ''' assigned stays Nothing, and the two flags stay False.
    ''' </summary>
    Public Setting01 As String
    Public Setting02 As String
    Public Flag01 As Boolean
    Public Setting03 As String
    Public Setting04 As String
    Public Flag02 As Boolean
    Public Setting05 As String
    Public Setting06 As String
    Public Setting07 As String
    Public Setting08 As String
    Public Setting09 As String

    ''' <summary>
    ''' Declare without Ansi, Unicode or Auto marshals strings as ANSI, which matches the ANSI
    ''' export ShellExecuteA. nShowCmd is a Win32 show-window value, and a return above 32 means the
    ''' request succeeded.
    ''' </summary>
    Private Declare Function ShellExecuteA Lib "shell32.dll" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor instead of into it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Dispose(True) comes from an explicit Dispose call, while Dispose(False) comes from
    ''' finalization.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed members are released only when disposing is True, because during finalization
        ' they may already have been collected.
        If disposing Then
            ' The check is needed because calling Dispose on a container that was never assigned
            ' would throw a NullReferenceException.
            If _components IsNot Nothing Then
                ' Disposing the container disposes every component that was added to it, such as
                ' the tooltip when it is registered there. Controls are released by the base Form
                ' through its Controls collection instead.
                _components.Dispose()
            End If
        End If
        ' The base call runs whether disposing is True or False, so the window handle and the
        ' child controls are always released.
        MyBase.Dispose(disposing)
    End Sub

End Class
