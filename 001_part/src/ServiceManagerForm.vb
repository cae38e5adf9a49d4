Imports System.Data.SqlClient
Imports System.Management
Imports Microsoft.Win32
Imports System.DirectoryServices
Imports System.Math
Imports System.Net.Sockets

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend NotInheritable Class ServiceManagerForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are disposed only when called from Dispose(); on the finalizer path
        ' they may already be collected, so they are left alone.
        If disposing Then
            If Not (_components Is Nothing) Then
                _components.Dispose()
            End If
        End If
        ' The base form releases its window handle and controls here, on both the dispose and the
        ' finalizer path.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Public HelpTip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The class is Friend, so Public members are still reachable only from inside this assembly.
    ''' </summary>
    Public WithEvents _textBox1 As System.Windows.Forms.TextBox
    Public WithEvents _label1 As System.Windows.Forms.Label
    Public WithEvents _label2 As System.Windows.Forms.Label
    Public WithEvents _label3 As System.Windows.Forms.Label
    Public WithEvents _label4 As System.Windows.Forms.Label
    Friend WithEvents _panel1 As System.Windows.Forms.Panel
    Friend WithEvents _button1 As System.Windows.Forms.Button
    Friend WithEvents _button2 As System.Windows.Forms.Button
    Friend WithEvents _button3 As System.Windows.Forms.Button
    Friend WithEvents _checkBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents _checkBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents _checkBox9 As System.Windows.Forms.CheckBox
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
    Friend WithEvents _groupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents _checkBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents _checkBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents _checkBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents _textBox2 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox3 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox4 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox5 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox6 As System.Windows.Forms.TextBox
    Friend WithEvents _label5 As System.Windows.Forms.Label
    Friend WithEvents _label6 As System.Windows.Forms.Label
    Friend WithEvents _label7 As System.Windows.Forms.Label
    Friend WithEvents _label8 As System.Windows.Forms.Label
    Friend WithEvents _label9 As System.Windows.Forms.Label
    Friend WithEvents _groupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents _comboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents _comboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents _comboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents _comboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents _comboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents _button4 As System.Windows.Forms.Button
    Friend WithEvents _button5 As System.Windows.Forms.Button
    Friend WithEvents _button6 As System.Windows.Forms.Button
    Friend WithEvents _button7 As System.Windows.Forms.Button
    Friend WithEvents _label10 As System.Windows.Forms.Label
    Friend WithEvents _label11 As System.Windows.Forms.Label
    Friend WithEvents _label12 As System.Windows.Forms.Label
    Friend WithEvents _label13 As System.Windows.Forms.Label
    Friend WithEvents _label14 As System.Windows.Forms.Label
    Friend WithEvents _groupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents _checkBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents _textBox7 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox8 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox9 As System.Windows.Forms.TextBox
    Friend WithEvents _label15 As System.Windows.Forms.Label
    Friend WithEvents _label16 As System.Windows.Forms.Label
    Friend WithEvents _label17 As System.Windows.Forms.Label
    Friend WithEvents _groupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents _radioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents _groupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents _label18 As System.Windows.Forms.Label
    Friend WithEvents _textBox10 As System.Windows.Forms.TextBox
    Friend WithEvents _label19 As System.Windows.Forms.Label
    Friend WithEvents _comboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents _label20 As System.Windows.Forms.Label
    Friend WithEvents _textBox11 As System.Windows.Forms.TextBox
    Friend WithEvents _label21 As System.Windows.Forms.Label
    Friend WithEvents _label22 As System.Windows.Forms.Label
    Friend WithEvents _comboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents _comboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents _textBox12 As System.Windows.Forms.TextBox
    Friend WithEvents _button8 As System.Windows.Forms.Button
    Friend WithEvents _button9 As System.Windows.Forms.Button
    Friend WithEvents _comboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents _comboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents _comboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents _button10 As System.Windows.Forms.Button
    Friend WithEvents _label23 As System.Windows.Forms.Label
    Friend WithEvents _label24 As System.Windows.Forms.Label
    Friend WithEvents _label25 As System.Windows.Forms.Label
    Friend WithEvents _label26 As System.Windows.Forms.Label

    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    ''' <summary>
    ''' CloseServiceHandle is the only release for handles from OpenSCManager and OpenService; each
    ''' opened handle needs one matching call, including on early exits.
    ''' </summary>
    Private Declare Function CloseServiceHandle Lib "advapi32.dll" Alias "CloseServiceHandle" (ByVal hSCObject As Integer) As Integer
    ''' <summary>
    ''' The status record is filled in place through ByRef; its contents are only meaningful when
    ''' the call returns nonzero.
    ''' </summary>
    Private Declare Function QueryServiceStatus Lib "advapi32.dll" Alias "QueryServiceStatus" (ByVal hService As Integer, ByRef lpServiceStatus As ServiceStatus) As Integer
    ''' <summary>
    ''' The service handle depends on the manager handle it was opened from, so close it before
    ''' closing the manager.
    ''' </summary>
    Private Declare Function OpenService Lib "advapi32.dll" Alias "OpenServiceA" (ByVal hSCManager As Integer, ByVal lpServiceName As String, ByVal dwDesiredAccess As Integer) As Integer
    ''' <summary>
    ''' Declare without a charset modifier marshals strings as ANSI, which matches these "A" entry
    ''' points. A return of 0 means the open failed and there is no handle to close.
    ''' </summary>
    Private Declare Function OpenSCManager Lib "advapi32.dll" Alias "OpenSCManagerA" (ByVal lpMachineName As String, ByVal lpDatabaseName As String, ByVal dwDesiredAccess As Integer) As Integer
    ''' <summary>
    ''' Passing the first byte of an array ByRef lets the API fill the whole buffer. With a buffer
    ''' that is too small the call fails and pcbBytesNeeded reports the size required, so the buffer
    ''' can be sized from a first call.
    ''' </summary>
    Private Declare Function QueryServiceConfig Lib "advapi32.dll" Alias "QueryServiceConfigA" (ByVal hService As Integer, ByRef lpServiceConfig As Byte, ByVal cbBufSize As Integer, ByRef pcbBytesNeeded As Integer) As Integer
    ''' <summary>
    ''' The source is taken as a raw address, so text held only as a pointer inside a native buffer
    ''' can be copied out. No length is checked, so the destination String must already be long
    ''' enough.
    ''' </summary>
    Private Declare Function lstrcpy Lib "kernel32" Alias "lstrcpyA" (ByVal lpString1 As String, ByVal lpString2 As Integer) As Integer

    ''' <summary>
    ''' These objects are created when the form is constructed, and the one connection, command and
    ''' recordset are shared by everything on this form.
    ''' </summary>
    Dim _dbConnection As New ADODB.Connection
    Dim _dbCommand As New ADODB.Command
    Dim _dbRecordset As New ADODB.Recordset
    ''' <summary>
    ''' In VB.NET the As clause applies to every name in the list, so both flags are Boolean.
    ''' </summary>
    Dim _flag1, _flag2 As Boolean
    ''' <summary>
    ''' All nine names here are String, for the same reason.
    ''' </summary>
    Dim _textValue1, _textValue2, _textValue3, _textValue4, _textValue5, _textValue6, _textValue7, _textValue8, _textValue9 As String
    ''' <summary>
    ''' These are plain fields with no change notification; a caller must read them after the form
    ''' has set them.
    ''' </summary>
    Public StringValue1 As String
    Public StringValue2 As String
    Public BoolValue1 As Boolean
    Public StringValue3 As String
    Public StringValue4 As String
    Public BoolValue2 As Boolean
    Public StringValue5 As String
    Public StringValue6 As String
    Public StringValue7 As String
    Public StringValue8 As String
    Public StringValue9 As String

    ''' <summary>
    ''' Every WithEvents control field stays Nothing until InitializeComponent runs, so no control
    ''' may be touched before this call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
