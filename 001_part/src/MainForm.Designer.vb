<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    Public HelpToolTip As System.Windows.Forms.ToolTip
    Public WithEvents ServerTextBox As System.Windows.Forms.TextBox
    Public WithEvents DatabaseTextBox As System.Windows.Forms.TextBox
    Public WithEvents UserTextBox As System.Windows.Forms.TextBox
    Public WithEvents ServerLabel As System.Windows.Forms.Label
    Public WithEvents DatabaseLabel As System.Windows.Forms.Label
    Public WithEvents UserLabel As System.Windows.Forms.Label
    Public WithEvents ConnectionGroup As System.Windows.Forms.GroupBox
    Public WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Public WithEvents PortTextBox As System.Windows.Forms.TextBox
    Public WithEvents PortLabel As System.Windows.Forms.Label
    Public WithEvents CredentialsGroup As System.Windows.Forms.GroupBox
    Public WithEvents PathTextBox As System.Windows.Forms.TextBox
    Public FileDialog As System.Windows.Forms.OpenFileDialog
    Public WithEvents PathLabel As System.Windows.Forms.Label
    Public WithEvents TimeoutLabel As System.Windows.Forms.Label
    Public WithEvents StatusLabel As System.Windows.Forms.Label
    Public WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents TestButton As System.Windows.Forms.Button
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents StartupCheck As System.Windows.Forms.CheckBox
    Friend WithEvents StartupGroup As System.Windows.Forms.GroupBox
    Friend WithEvents StartupOption1 As System.Windows.Forms.CheckBox
    Friend WithEvents StartupOption2 As System.Windows.Forms.CheckBox
    Friend WithEvents StartupOption3 As System.Windows.Forms.CheckBox
    Friend WithEvents StartupOption4 As System.Windows.Forms.CheckBox
    Friend WithEvents StartupOption5 As System.Windows.Forms.CheckBox
    Friend WithEvents StartupOption6 As System.Windows.Forms.CheckBox
    Friend WithEvents StartupOption7 As System.Windows.Forms.CheckBox
    Friend WithEvents ManualGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ManualOption1 As System.Windows.Forms.CheckBox
    Friend WithEvents ManualOption2 As System.Windows.Forms.CheckBox
    Friend WithEvents ManualOption3 As System.Windows.Forms.CheckBox
    Friend WithEvents ManualOption4 As System.Windows.Forms.CheckBox
    Friend WithEvents ManualOption5 As System.Windows.Forms.CheckBox
    Friend WithEvents ManualOption6 As System.Windows.Forms.CheckBox
    Friend WithEvents ManualOption7 As System.Windows.Forms.CheckBox
    Friend WithEvents ManualOption8 As System.Windows.Forms.CheckBox
    Friend WithEvents ManualOption9 As System.Windows.Forms.CheckBox
    Friend WithEvents ManualOption10 As System.Windows.Forms.CheckBox
    Friend WithEvents ManualOption11 As System.Windows.Forms.CheckBox
    Friend WithEvents ManualOption12 As System.Windows.Forms.CheckBox
    Friend WithEvents DelayGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DelayOption1 As System.Windows.Forms.CheckBox
    Friend WithEvents DelayOption2 As System.Windows.Forms.CheckBox
    Friend WithEvents DelayOption3 As System.Windows.Forms.CheckBox
    Friend WithEvents DelayOption4 As System.Windows.Forms.CheckBox
    Friend WithEvents RecoveryGroup As System.Windows.Forms.GroupBox
    Friend WithEvents RecoveryOption1 As System.Windows.Forms.CheckBox
    Friend WithEvents RecoveryOption2 As System.Windows.Forms.CheckBox
    Friend WithEvents RecoveryOption3 As System.Windows.Forms.CheckBox
    Friend WithEvents LogGroup As System.Windows.Forms.GroupBox
    Friend WithEvents LogOption1 As System.Windows.Forms.CheckBox
    Friend WithEvents LogOption2 As System.Windows.Forms.CheckBox
    Friend WithEvents LogOption3 As System.Windows.Forms.CheckBox
    Friend WithEvents ConfigGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ConfigTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ConfigTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ConfigTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ConfigTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ConfigTextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ConfigLabel1 As System.Windows.Forms.Label
    Friend WithEvents ConfigLabel2 As System.Windows.Forms.Label
    Friend WithEvents ConfigLabel3 As System.Windows.Forms.Label
    Friend WithEvents ConfigLabel4 As System.Windows.Forms.Label
    Friend WithEvents ConfigLabel5 As System.Windows.Forms.Label
    Friend WithEvents ComboGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ComboSelector1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSelector2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSelector3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSelector4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSelector5 As System.Windows.Forms.ComboBox
    Friend WithEvents ActionButton1 As System.Windows.Forms.Button
    Friend WithEvents ActionButton2 As System.Windows.Forms.Button
    Friend WithEvents ActionButton3 As System.Windows.Forms.Button
    Friend WithEvents ActionButton4 As System.Windows.Forms.Button
    Friend WithEvents InfoLabel1 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel2 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel3 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel4 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel5 As System.Windows.Forms.Label
    Friend WithEvents ExtraGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ExtraOption1 As System.Windows.Forms.CheckBox
    Friend WithEvents ExtraOption2 As System.Windows.Forms.CheckBox
    Friend WithEvents ModeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ModeRadio1 As System.Windows.Forms.RadioButton
    Friend WithEvents ModeRadio2 As System.Windows.Forms.RadioButton
    Friend WithEvents ModeRadio3 As System.Windows.Forms.RadioButton
    Friend WithEvents CloseButton As System.Windows.Forms.Button

    Private _storedValue As Object
    Private _cachedValue As Object
    Private _lastMessage As String
    Private _dbConnection As New ADODB.Connection
    Private _dbCommand As New ADODB.Command
    Private _dbRecordset As New ADODB.Recordset
    Private _isConnected As Boolean
    Private _isLoaded As Boolean
    Private _serverAddress As String
    Private _databaseName As String
    Private _userId As String
    Private _userPassword As String
    Private _portValue As String
    Private _selectedPath As String

    Private Declare Ansi Function ShellExecuteA Lib "shell32.dll" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    Private Declare Ansi Function CloseServiceHandle Lib "advapi32.dll" (ByVal hSCObject As Integer) As Integer
    Private Declare Ansi Function QueryServiceStatus Lib "advapi32.dll" (ByVal hService As Integer, ByRef lpServiceStatus As ServiceStatus) As Integer
    Private Declare Ansi Function OpenServiceA Lib "advapi32.dll" (ByVal hSCManager As Integer, ByVal lpServiceName As String, ByVal dwDesiredAccess As Integer) As Integer
    Private Declare Ansi Function OpenSCManagerA Lib "advapi32.dll" (ByVal lpMachineName As String, ByVal lpDatabaseName As String, ByVal dwDesiredAccess As Integer) As Integer
    Private Declare Ansi Function QueryServiceConfigA Lib "advapi32.dll" (ByVal hService As Integer, ByRef lpServiceConfig As Byte, ByVal cbBufSize As Integer, ByRef pcbBytesNeeded As Integer) As Integer
    Private Declare Ansi Function lstrcpyA Lib "kernel32" (ByVal lpString1 As String, ByVal lpString2 As Integer) As Integer

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (_components Is Nothing) Then
                _components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
