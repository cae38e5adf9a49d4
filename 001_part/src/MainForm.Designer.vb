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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.HelpToolTip = New System.Windows.Forms.ToolTip(Me._components)
        Me.FileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.SidePanel = New System.Windows.Forms.Panel()
        Me.ConnectionGroup = New System.Windows.Forms.GroupBox()
        Me.CredentialsGroup = New System.Windows.Forms.GroupBox()
        Me.StartupGroup = New System.Windows.Forms.GroupBox()
        Me.ManualGroup = New System.Windows.Forms.GroupBox()
        Me.DelayGroup = New System.Windows.Forms.GroupBox()
        Me.RecoveryGroup = New System.Windows.Forms.GroupBox()
        Me.LogGroup = New System.Windows.Forms.GroupBox()
        Me.ConfigGroup = New System.Windows.Forms.GroupBox()
        Me.ComboGroup = New System.Windows.Forms.GroupBox()
        Me.ExtraGroup = New System.Windows.Forms.GroupBox()
        Me.ModeGroup = New System.Windows.Forms.GroupBox()
        Me.ServerLabel = New System.Windows.Forms.Label()
        Me.ServerTextBox = New System.Windows.Forms.TextBox()
        Me.DatabaseLabel = New System.Windows.Forms.Label()
        Me.DatabaseTextBox = New System.Windows.Forms.TextBox()
        Me.UserLabel = New System.Windows.Forms.Label()
        Me.UserTextBox = New System.Windows.Forms.TextBox()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.PortLabel = New System.Windows.Forms.Label()
        Me.PortTextBox = New System.Windows.Forms.TextBox()
        Me.StartupOption1 = New System.Windows.Forms.CheckBox()
        Me.StartupOption2 = New System.Windows.Forms.CheckBox()
        Me.StartupOption3 = New System.Windows.Forms.CheckBox()
        Me.StartupOption4 = New System.Windows.Forms.CheckBox()
        Me.StartupOption5 = New System.Windows.Forms.CheckBox()
        Me.StartupOption6 = New System.Windows.Forms.CheckBox()
        Me.StartupOption7 = New System.Windows.Forms.CheckBox()
        Me.ManualOption1 = New System.Windows.Forms.CheckBox()
        Me.ManualOption2 = New System.Windows.Forms.CheckBox()
        Me.ManualOption3 = New System.Windows.Forms.CheckBox()
        Me.ManualOption4 = New System.Windows.Forms.CheckBox()
        Me.ManualOption5 = New System.Windows.Forms.CheckBox()
        Me.ManualOption6 = New System.Windows.Forms.CheckBox()
        Me.ManualOption7 = New System.Windows.Forms.CheckBox()
        Me.ManualOption8 = New System.Windows.Forms.CheckBox()
        Me.ManualOption9 = New System.Windows.Forms.CheckBox()
        Me.ManualOption10 = New System.Windows.Forms.CheckBox()
        Me.ManualOption11 = New System.Windows.Forms.CheckBox()
        Me.ManualOption12 = New System.Windows.Forms.CheckBox()
        Me.DelayOption1 = New System.Windows.Forms.CheckBox()
        Me.DelayOption2 = New System.Windows.Forms.CheckBox()
        Me.DelayOption3 = New System.Windows.Forms.CheckBox()
        Me.DelayOption4 = New System.Windows.Forms.CheckBox()
        Me.RecoveryOption1 = New System.Windows.Forms.CheckBox()
        Me.RecoveryOption2 = New System.Windows.Forms.CheckBox()
        Me.RecoveryOption3 = New System.Windows.Forms.CheckBox()
        Me.LogOption1 = New System.Windows.Forms.CheckBox()
        Me.LogOption2 = New System.Windows.Forms.CheckBox()
        Me.LogOption3 = New System.Windows.Forms.CheckBox()
        Me.ConfigLabel1 = New System.Windows.Forms.Label()
        Me.ConfigTextBox1 = New System.Windows.Forms.TextBox()
        Me.ConfigLabel2 = New System.Windows.Forms.Label()
        Me.ConfigTextBox2 = New System.Windows.Forms.TextBox()
        Me.ConfigLabel3 = New System.Windows.Forms.Label()
        Me.ConfigTextBox3 = New System.Windows.Forms.TextBox()
        Me.ConfigLabel4 = New System.Windows.Forms.Label()
        Me.ConfigTextBox4 = New System.Windows.Forms.TextBox()
        Me.ConfigLabel5 = New System.Windows.Forms.Label()
        Me.ConfigTextBox5 = New System.Windows.Forms.TextBox()
        Me.InfoLabel1 = New System.Windows.Forms.Label()
        Me.ComboSelector1 = New System.Windows.Forms.ComboBox()
        Me.InfoLabel2 = New System.Windows.Forms.Label()
        Me.ComboSelector2 = New System.Windows.Forms.ComboBox()
        Me.InfoLabel3 = New System.Windows.Forms.Label()
        Me.ComboSelector3 = New System.Windows.Forms.ComboBox()
        Me.InfoLabel4 = New System.Windows.Forms.Label()
        Me.ComboSelector4 = New System.Windows.Forms.ComboBox()
        Me.InfoLabel5 = New System.Windows.Forms.Label()
        Me.ComboSelector5 = New System.Windows.Forms.ComboBox()
        Me.ActionButton1 = New System.Windows.Forms.Button()
        Me.ActionButton2 = New System.Windows.Forms.Button()
        Me.ActionButton3 = New System.Windows.Forms.Button()
        Me.ActionButton4 = New System.Windows.Forms.Button()
        Me.ExtraOption1 = New System.Windows.Forms.CheckBox()
        Me.ExtraOption2 = New System.Windows.Forms.CheckBox()
        Me.ModeRadio1 = New System.Windows.Forms.RadioButton()
        Me.ModeRadio2 = New System.Windows.Forms.RadioButton()
        Me.ModeRadio3 = New System.Windows.Forms.RadioButton()
        Me.PathLabel = New System.Windows.Forms.Label()
        Me.PathTextBox = New System.Windows.Forms.TextBox()
        Me.BrowseButton = New System.Windows.Forms.Button()
        Me.StartupCheck = New System.Windows.Forms.CheckBox()
        Me.TimeoutLabel = New System.Windows.Forms.Label()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.InputTextBox = New System.Windows.Forms.TextBox()
        Me.RecordProgressBar = New System.Windows.Forms.ProgressBar()
        Me.TransactionButton = New System.Windows.Forms.Button()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.ButtonPanel = New System.Windows.Forms.Panel()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.TestButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.SidePanel.SuspendLayout()
        Me.ConnectionGroup.SuspendLayout()
        Me.CredentialsGroup.SuspendLayout()
        Me.StartupGroup.SuspendLayout()
        Me.ManualGroup.SuspendLayout()
        Me.DelayGroup.SuspendLayout()
        Me.RecoveryGroup.SuspendLayout()
        Me.LogGroup.SuspendLayout()
        Me.ConfigGroup.SuspendLayout()
        Me.ComboGroup.SuspendLayout()
        Me.ExtraGroup.SuspendLayout()
        Me.ModeGroup.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ConnectionGroup
        '
        Me.ConnectionGroup.Location = New System.Drawing.Point(8, 8)
        Me.ConnectionGroup.Name = "ConnectionGroup"
        Me.ConnectionGroup.Size = New System.Drawing.Size(300, 130)
        Me.ConnectionGroup.TabIndex = 0
        Me.ConnectionGroup.Text = "Connection"
        Me.ConnectionGroup.Controls.Add(Me.ServerLabel)
        Me.ConnectionGroup.Controls.Add(Me.ServerTextBox)
        Me.ConnectionGroup.Controls.Add(Me.DatabaseLabel)
        Me.ConnectionGroup.Controls.Add(Me.DatabaseTextBox)
        Me.ConnectionGroup.Controls.Add(Me.UserLabel)
        Me.ConnectionGroup.Controls.Add(Me.UserTextBox)
        '
        'ServerLabel
        '
        Me.ServerLabel.Location = New System.Drawing.Point(8, 23)
        Me.ServerLabel.Name = "ServerLabel"
        Me.ServerLabel.Size = New System.Drawing.Size(90, 18)
        Me.ServerLabel.TabIndex = 1
        Me.ServerLabel.Text = "ServerLabel"
        '
        'ServerTextBox
        '
        Me.ServerTextBox.Location = New System.Drawing.Point(100, 20)
        Me.ServerTextBox.Name = "ServerTextBox"
        Me.ServerTextBox.Size = New System.Drawing.Size(190, 20)
        Me.ServerTextBox.TabIndex = 2
        '
        'DatabaseLabel
        '
        Me.DatabaseLabel.Location = New System.Drawing.Point(8, 49)
        Me.DatabaseLabel.Name = "DatabaseLabel"
        Me.DatabaseLabel.Size = New System.Drawing.Size(90, 18)
        Me.DatabaseLabel.TabIndex = 3
        Me.DatabaseLabel.Text = "DatabaseLabel"
        '
        'DatabaseTextBox
        '
        Me.DatabaseTextBox.Location = New System.Drawing.Point(100, 46)
        Me.DatabaseTextBox.Name = "DatabaseTextBox"
        Me.DatabaseTextBox.Size = New System.Drawing.Size(190, 20)
        Me.DatabaseTextBox.TabIndex = 4
        '
        'UserLabel
        '
        Me.UserLabel.Location = New System.Drawing.Point(8, 75)
        Me.UserLabel.Name = "UserLabel"
        Me.UserLabel.Size = New System.Drawing.Size(90, 18)
        Me.UserLabel.TabIndex = 5
        Me.UserLabel.Text = "UserLabel"
        '
        'UserTextBox
        '
        Me.UserTextBox.Location = New System.Drawing.Point(100, 72)
        Me.UserTextBox.Name = "UserTextBox"
        Me.UserTextBox.Size = New System.Drawing.Size(190, 20)
        Me.UserTextBox.TabIndex = 6
        '
        'CredentialsGroup
        '
        Me.CredentialsGroup.Location = New System.Drawing.Point(8, 144)
        Me.CredentialsGroup.Name = "CredentialsGroup"
        Me.CredentialsGroup.Size = New System.Drawing.Size(300, 100)
        Me.CredentialsGroup.TabIndex = 7
        Me.CredentialsGroup.Text = "Credentials"
        Me.CredentialsGroup.Controls.Add(Me.PasswordTextBox)
        Me.CredentialsGroup.Controls.Add(Me.PortLabel)
        Me.CredentialsGroup.Controls.Add(Me.PortTextBox)
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.Location = New System.Drawing.Point(100, 20)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.Size = New System.Drawing.Size(190, 20)
        Me.PasswordTextBox.TabIndex = 8
        '
        'PortLabel
        '
        Me.PortLabel.Location = New System.Drawing.Point(8, 49)
        Me.PortLabel.Name = "PortLabel"
        Me.PortLabel.Size = New System.Drawing.Size(90, 18)
        Me.PortLabel.TabIndex = 9
        Me.PortLabel.Text = "PortLabel"
        '
        'PortTextBox
        '
        Me.PortTextBox.Location = New System.Drawing.Point(100, 46)
        Me.PortTextBox.Name = "PortTextBox"
        Me.PortTextBox.Size = New System.Drawing.Size(190, 20)
        Me.PortTextBox.TabIndex = 10
        '
        'StartupGroup
        '
        Me.StartupGroup.Location = New System.Drawing.Point(8, 250)
        Me.StartupGroup.Name = "StartupGroup"
        Me.StartupGroup.Size = New System.Drawing.Size(300, 236)
        Me.StartupGroup.TabIndex = 11
        Me.StartupGroup.Text = "Startup"
        Me.StartupGroup.Controls.Add(Me.StartupOption1)
        Me.StartupGroup.Controls.Add(Me.StartupOption2)
        Me.StartupGroup.Controls.Add(Me.StartupOption3)
        Me.StartupGroup.Controls.Add(Me.StartupOption4)
        Me.StartupGroup.Controls.Add(Me.StartupOption5)
        Me.StartupGroup.Controls.Add(Me.StartupOption6)
        Me.StartupGroup.Controls.Add(Me.StartupOption7)
        '
        'StartupOption1
        '
        Me.StartupOption1.Location = New System.Drawing.Point(8, 20)
        Me.StartupOption1.Name = "StartupOption1"
        Me.StartupOption1.Size = New System.Drawing.Size(284, 24)
        Me.StartupOption1.TabIndex = 12
        Me.StartupOption1.Text = "StartupOption1"
        '
        'StartupOption2
        '
        Me.StartupOption2.Location = New System.Drawing.Point(8, 48)
        Me.StartupOption2.Name = "StartupOption2"
        Me.StartupOption2.Size = New System.Drawing.Size(284, 24)
        Me.StartupOption2.TabIndex = 13
        Me.StartupOption2.Text = "StartupOption2"
        '
        'StartupOption3
        '
        Me.StartupOption3.Location = New System.Drawing.Point(8, 76)
        Me.StartupOption3.Name = "StartupOption3"
        Me.StartupOption3.Size = New System.Drawing.Size(284, 24)
        Me.StartupOption3.TabIndex = 14
        Me.StartupOption3.Text = "StartupOption3"
        '
        'StartupOption4
        '
        Me.StartupOption4.Location = New System.Drawing.Point(8, 104)
        Me.StartupOption4.Name = "StartupOption4"
        Me.StartupOption4.Size = New System.Drawing.Size(284, 24)
        Me.StartupOption4.TabIndex = 15
        Me.StartupOption4.Text = "StartupOption4"
        '
        'StartupOption5
        '
        Me.StartupOption5.Location = New System.Drawing.Point(8, 132)
        Me.StartupOption5.Name = "StartupOption5"
        Me.StartupOption5.Size = New System.Drawing.Size(284, 24)
        Me.StartupOption5.TabIndex = 16
        Me.StartupOption5.Text = "StartupOption5"
        '
        'StartupOption6
        '
        Me.StartupOption6.Location = New System.Drawing.Point(8, 160)
        Me.StartupOption6.Name = "StartupOption6"
        Me.StartupOption6.Size = New System.Drawing.Size(284, 24)
        Me.StartupOption6.TabIndex = 17
        Me.StartupOption6.Text = "StartupOption6"
        '
        'StartupOption7
        '
        Me.StartupOption7.Location = New System.Drawing.Point(8, 188)
        Me.StartupOption7.Name = "StartupOption7"
        Me.StartupOption7.Size = New System.Drawing.Size(284, 24)
        Me.StartupOption7.TabIndex = 18
        Me.StartupOption7.Text = "StartupOption7"
        '
        'ManualGroup
        '
        Me.ManualGroup.Location = New System.Drawing.Point(8, 492)
        Me.ManualGroup.Name = "ManualGroup"
        Me.ManualGroup.Size = New System.Drawing.Size(300, 360)
        Me.ManualGroup.TabIndex = 19
        Me.ManualGroup.Text = "Manual"
        Me.ManualGroup.Controls.Add(Me.ManualOption1)
        Me.ManualGroup.Controls.Add(Me.ManualOption2)
        Me.ManualGroup.Controls.Add(Me.ManualOption3)
        Me.ManualGroup.Controls.Add(Me.ManualOption4)
        Me.ManualGroup.Controls.Add(Me.ManualOption5)
        Me.ManualGroup.Controls.Add(Me.ManualOption6)
        Me.ManualGroup.Controls.Add(Me.ManualOption7)
        Me.ManualGroup.Controls.Add(Me.ManualOption8)
        Me.ManualGroup.Controls.Add(Me.ManualOption9)
        Me.ManualGroup.Controls.Add(Me.ManualOption10)
        Me.ManualGroup.Controls.Add(Me.ManualOption11)
        Me.ManualGroup.Controls.Add(Me.ManualOption12)
        '
        'ManualOption1
        '
        Me.ManualOption1.Location = New System.Drawing.Point(8, 20)
        Me.ManualOption1.Name = "ManualOption1"
        Me.ManualOption1.Size = New System.Drawing.Size(284, 24)
        Me.ManualOption1.TabIndex = 20
        Me.ManualOption1.Text = "ManualOption1"
        '
        'ManualOption2
        '
        Me.ManualOption2.Location = New System.Drawing.Point(8, 48)
        Me.ManualOption2.Name = "ManualOption2"
        Me.ManualOption2.Size = New System.Drawing.Size(284, 24)
        Me.ManualOption2.TabIndex = 21
        Me.ManualOption2.Text = "ManualOption2"
        '
        'ManualOption3
        '
        Me.ManualOption3.Location = New System.Drawing.Point(8, 76)
        Me.ManualOption3.Name = "ManualOption3"
        Me.ManualOption3.Size = New System.Drawing.Size(284, 24)
        Me.ManualOption3.TabIndex = 22
        Me.ManualOption3.Text = "ManualOption3"
        '
        'ManualOption4
        '
        Me.ManualOption4.Location = New System.Drawing.Point(8, 104)
        Me.ManualOption4.Name = "ManualOption4"
        Me.ManualOption4.Size = New System.Drawing.Size(284, 24)
        Me.ManualOption4.TabIndex = 23
        Me.ManualOption4.Text = "ManualOption4"
        '
        'ManualOption5
        '
        Me.ManualOption5.Location = New System.Drawing.Point(8, 132)
        Me.ManualOption5.Name = "ManualOption5"
        Me.ManualOption5.Size = New System.Drawing.Size(284, 24)
        Me.ManualOption5.TabIndex = 24
        Me.ManualOption5.Text = "ManualOption5"
        '
        'ManualOption6
        '
        Me.ManualOption6.Location = New System.Drawing.Point(8, 160)
        Me.ManualOption6.Name = "ManualOption6"
        Me.ManualOption6.Size = New System.Drawing.Size(284, 24)
        Me.ManualOption6.TabIndex = 25
        Me.ManualOption6.Text = "ManualOption6"
        '
        'ManualOption7
        '
        Me.ManualOption7.Location = New System.Drawing.Point(8, 188)
        Me.ManualOption7.Name = "ManualOption7"
        Me.ManualOption7.Size = New System.Drawing.Size(284, 24)
        Me.ManualOption7.TabIndex = 26
        Me.ManualOption7.Text = "ManualOption7"
        '
        'ManualOption8
        '
        Me.ManualOption8.Location = New System.Drawing.Point(8, 216)
        Me.ManualOption8.Name = "ManualOption8"
        Me.ManualOption8.Size = New System.Drawing.Size(284, 24)
        Me.ManualOption8.TabIndex = 27
        Me.ManualOption8.Text = "ManualOption8"
        '
        'ManualOption9
        '
        Me.ManualOption9.Location = New System.Drawing.Point(8, 244)
        Me.ManualOption9.Name = "ManualOption9"
        Me.ManualOption9.Size = New System.Drawing.Size(284, 24)
        Me.ManualOption9.TabIndex = 28
        Me.ManualOption9.Text = "ManualOption9"
        '
        'ManualOption10
        '
        Me.ManualOption10.Location = New System.Drawing.Point(8, 272)
        Me.ManualOption10.Name = "ManualOption10"
        Me.ManualOption10.Size = New System.Drawing.Size(284, 24)
        Me.ManualOption10.TabIndex = 29
        Me.ManualOption10.Text = "ManualOption10"
        '
        'ManualOption11
        '
        Me.ManualOption11.Location = New System.Drawing.Point(8, 300)
        Me.ManualOption11.Name = "ManualOption11"
        Me.ManualOption11.Size = New System.Drawing.Size(284, 24)
        Me.ManualOption11.TabIndex = 30
        Me.ManualOption11.Text = "ManualOption11"
        '
        'ManualOption12
        '
        Me.ManualOption12.Location = New System.Drawing.Point(8, 328)
        Me.ManualOption12.Name = "ManualOption12"
        Me.ManualOption12.Size = New System.Drawing.Size(284, 24)
        Me.ManualOption12.TabIndex = 31
        Me.ManualOption12.Text = "ManualOption12"
        '
        'DelayGroup
        '
        Me.DelayGroup.Location = New System.Drawing.Point(8, 858)
        Me.DelayGroup.Name = "DelayGroup"
        Me.DelayGroup.Size = New System.Drawing.Size(300, 140)
        Me.DelayGroup.TabIndex = 32
        Me.DelayGroup.Text = "Delay"
        Me.DelayGroup.Controls.Add(Me.DelayOption1)
        Me.DelayGroup.Controls.Add(Me.DelayOption2)
        Me.DelayGroup.Controls.Add(Me.DelayOption3)
        Me.DelayGroup.Controls.Add(Me.DelayOption4)
        '
        'DelayOption1
        '
        Me.DelayOption1.Location = New System.Drawing.Point(8, 20)
        Me.DelayOption1.Name = "DelayOption1"
        Me.DelayOption1.Size = New System.Drawing.Size(284, 24)
        Me.DelayOption1.TabIndex = 33
        Me.DelayOption1.Text = "DelayOption1"
        '
        'DelayOption2
        '
        Me.DelayOption2.Location = New System.Drawing.Point(8, 48)
        Me.DelayOption2.Name = "DelayOption2"
        Me.DelayOption2.Size = New System.Drawing.Size(284, 24)
        Me.DelayOption2.TabIndex = 34
        Me.DelayOption2.Text = "DelayOption2"
        '
        'DelayOption3
        '
        Me.DelayOption3.Location = New System.Drawing.Point(8, 76)
        Me.DelayOption3.Name = "DelayOption3"
        Me.DelayOption3.Size = New System.Drawing.Size(284, 24)
        Me.DelayOption3.TabIndex = 35
        Me.DelayOption3.Text = "DelayOption3"
        '
        'DelayOption4
        '
        Me.DelayOption4.Location = New System.Drawing.Point(8, 104)
        Me.DelayOption4.Name = "DelayOption4"
        Me.DelayOption4.Size = New System.Drawing.Size(284, 24)
        Me.DelayOption4.TabIndex = 36
        Me.DelayOption4.Text = "DelayOption4"
        '
        'RecoveryGroup
        '
        Me.RecoveryGroup.Location = New System.Drawing.Point(8, 1004)
        Me.RecoveryGroup.Name = "RecoveryGroup"
        Me.RecoveryGroup.Size = New System.Drawing.Size(300, 110)
        Me.RecoveryGroup.TabIndex = 37
        Me.RecoveryGroup.Text = "Recovery"
        Me.RecoveryGroup.Controls.Add(Me.RecoveryOption1)
        Me.RecoveryGroup.Controls.Add(Me.RecoveryOption2)
        Me.RecoveryGroup.Controls.Add(Me.RecoveryOption3)
        '
        'RecoveryOption1
        '
        Me.RecoveryOption1.Location = New System.Drawing.Point(8, 20)
        Me.RecoveryOption1.Name = "RecoveryOption1"
        Me.RecoveryOption1.Size = New System.Drawing.Size(284, 24)
        Me.RecoveryOption1.TabIndex = 38
        Me.RecoveryOption1.Text = "RecoveryOption1"
        '
        'RecoveryOption2
        '
        Me.RecoveryOption2.Location = New System.Drawing.Point(8, 48)
        Me.RecoveryOption2.Name = "RecoveryOption2"
        Me.RecoveryOption2.Size = New System.Drawing.Size(284, 24)
        Me.RecoveryOption2.TabIndex = 39
        Me.RecoveryOption2.Text = "RecoveryOption2"
        '
        'RecoveryOption3
        '
        Me.RecoveryOption3.Location = New System.Drawing.Point(8, 76)
        Me.RecoveryOption3.Name = "RecoveryOption3"
        Me.RecoveryOption3.Size = New System.Drawing.Size(284, 24)
        Me.RecoveryOption3.TabIndex = 40
        Me.RecoveryOption3.Text = "RecoveryOption3"
        '
        'LogGroup
        '
        Me.LogGroup.Location = New System.Drawing.Point(8, 1120)
        Me.LogGroup.Name = "LogGroup"
        Me.LogGroup.Size = New System.Drawing.Size(300, 110)
        Me.LogGroup.TabIndex = 41
        Me.LogGroup.Text = "Log"
        Me.LogGroup.Controls.Add(Me.LogOption1)
        Me.LogGroup.Controls.Add(Me.LogOption2)
        Me.LogGroup.Controls.Add(Me.LogOption3)
        '
        'LogOption1
        '
        Me.LogOption1.Location = New System.Drawing.Point(8, 20)
        Me.LogOption1.Name = "LogOption1"
        Me.LogOption1.Size = New System.Drawing.Size(284, 24)
        Me.LogOption1.TabIndex = 42
        Me.LogOption1.Text = "LogOption1"
        '
        'LogOption2
        '
        Me.LogOption2.Location = New System.Drawing.Point(8, 48)
        Me.LogOption2.Name = "LogOption2"
        Me.LogOption2.Size = New System.Drawing.Size(284, 24)
        Me.LogOption2.TabIndex = 43
        Me.LogOption2.Text = "LogOption2"
        '
        'LogOption3
        '
        Me.LogOption3.Location = New System.Drawing.Point(8, 76)
        Me.LogOption3.Name = "LogOption3"
        Me.LogOption3.Size = New System.Drawing.Size(284, 24)
        Me.LogOption3.TabIndex = 44
        Me.LogOption3.Text = "LogOption3"
        '
        'ConfigGroup
        '
        Me.ConfigGroup.Location = New System.Drawing.Point(8, 1236)
        Me.ConfigGroup.Name = "ConfigGroup"
        Me.ConfigGroup.Size = New System.Drawing.Size(300, 190)
        Me.ConfigGroup.TabIndex = 45
        Me.ConfigGroup.Text = "Config"
        Me.ConfigGroup.Controls.Add(Me.ConfigLabel1)
        Me.ConfigGroup.Controls.Add(Me.ConfigTextBox1)
        Me.ConfigGroup.Controls.Add(Me.ConfigLabel2)
        Me.ConfigGroup.Controls.Add(Me.ConfigTextBox2)
        Me.ConfigGroup.Controls.Add(Me.ConfigLabel3)
        Me.ConfigGroup.Controls.Add(Me.ConfigTextBox3)
        Me.ConfigGroup.Controls.Add(Me.ConfigLabel4)
        Me.ConfigGroup.Controls.Add(Me.ConfigTextBox4)
        Me.ConfigGroup.Controls.Add(Me.ConfigLabel5)
        Me.ConfigGroup.Controls.Add(Me.ConfigTextBox5)
        '
        'ConfigLabel1
        '
        Me.ConfigLabel1.Location = New System.Drawing.Point(8, 23)
        Me.ConfigLabel1.Name = "ConfigLabel1"
        Me.ConfigLabel1.Size = New System.Drawing.Size(90, 18)
        Me.ConfigLabel1.TabIndex = 46
        Me.ConfigLabel1.Text = "ConfigLabel1"
        '
        'ConfigTextBox1
        '
        Me.ConfigTextBox1.Location = New System.Drawing.Point(100, 20)
        Me.ConfigTextBox1.Name = "ConfigTextBox1"
        Me.ConfigTextBox1.Size = New System.Drawing.Size(190, 20)
        Me.ConfigTextBox1.TabIndex = 47
        '
        'ConfigLabel2
        '
        Me.ConfigLabel2.Location = New System.Drawing.Point(8, 49)
        Me.ConfigLabel2.Name = "ConfigLabel2"
        Me.ConfigLabel2.Size = New System.Drawing.Size(90, 18)
        Me.ConfigLabel2.TabIndex = 48
        Me.ConfigLabel2.Text = "ConfigLabel2"
        '
        'ConfigTextBox2
        '
        Me.ConfigTextBox2.Location = New System.Drawing.Point(100, 46)
        Me.ConfigTextBox2.Name = "ConfigTextBox2"
        Me.ConfigTextBox2.Size = New System.Drawing.Size(190, 20)
        Me.ConfigTextBox2.TabIndex = 49
        '
        'ConfigLabel3
        '
        Me.ConfigLabel3.Location = New System.Drawing.Point(8, 75)
        Me.ConfigLabel3.Name = "ConfigLabel3"
        Me.ConfigLabel3.Size = New System.Drawing.Size(90, 18)
        Me.ConfigLabel3.TabIndex = 50
        Me.ConfigLabel3.Text = "ConfigLabel3"
        '
        'ConfigTextBox3
        '
        Me.ConfigTextBox3.Location = New System.Drawing.Point(100, 72)
        Me.ConfigTextBox3.Name = "ConfigTextBox3"
        Me.ConfigTextBox3.Size = New System.Drawing.Size(190, 20)
        Me.ConfigTextBox3.TabIndex = 51
        '
        'ConfigLabel4
        '
        Me.ConfigLabel4.Location = New System.Drawing.Point(8, 101)
        Me.ConfigLabel4.Name = "ConfigLabel4"
        Me.ConfigLabel4.Size = New System.Drawing.Size(90, 18)
        Me.ConfigLabel4.TabIndex = 52
        Me.ConfigLabel4.Text = "ConfigLabel4"
        '
        'ConfigTextBox4
        '
        Me.ConfigTextBox4.Location = New System.Drawing.Point(100, 98)
        Me.ConfigTextBox4.Name = "ConfigTextBox4"
        Me.ConfigTextBox4.Size = New System.Drawing.Size(190, 20)
        Me.ConfigTextBox4.TabIndex = 53
        '
        'ConfigLabel5
        '
        Me.ConfigLabel5.Location = New System.Drawing.Point(8, 127)
        Me.ConfigLabel5.Name = "ConfigLabel5"
        Me.ConfigLabel5.Size = New System.Drawing.Size(90, 18)
        Me.ConfigLabel5.TabIndex = 54
        Me.ConfigLabel5.Text = "ConfigLabel5"
        '
        'ConfigTextBox5
        '
        Me.ConfigTextBox5.Location = New System.Drawing.Point(100, 124)
        Me.ConfigTextBox5.Name = "ConfigTextBox5"
        Me.ConfigTextBox5.Size = New System.Drawing.Size(190, 20)
        Me.ConfigTextBox5.TabIndex = 55
        '
        'ComboGroup
        '
        Me.ComboGroup.Location = New System.Drawing.Point(8, 1432)
        Me.ComboGroup.Name = "ComboGroup"
        Me.ComboGroup.Size = New System.Drawing.Size(300, 220)
        Me.ComboGroup.TabIndex = 56
        Me.ComboGroup.Text = "Combo"
        Me.ComboGroup.Controls.Add(Me.InfoLabel1)
        Me.ComboGroup.Controls.Add(Me.ComboSelector1)
        Me.ComboGroup.Controls.Add(Me.InfoLabel2)
        Me.ComboGroup.Controls.Add(Me.ComboSelector2)
        Me.ComboGroup.Controls.Add(Me.InfoLabel3)
        Me.ComboGroup.Controls.Add(Me.ComboSelector3)
        Me.ComboGroup.Controls.Add(Me.InfoLabel4)
        Me.ComboGroup.Controls.Add(Me.ComboSelector4)
        Me.ComboGroup.Controls.Add(Me.InfoLabel5)
        Me.ComboGroup.Controls.Add(Me.ComboSelector5)
        Me.ComboGroup.Controls.Add(Me.ActionButton1)
        Me.ComboGroup.Controls.Add(Me.ActionButton2)
        Me.ComboGroup.Controls.Add(Me.ActionButton3)
        Me.ComboGroup.Controls.Add(Me.ActionButton4)
        '
        'InfoLabel1
        '
        Me.InfoLabel1.Location = New System.Drawing.Point(8, 23)
        Me.InfoLabel1.Name = "InfoLabel1"
        Me.InfoLabel1.Size = New System.Drawing.Size(90, 18)
        Me.InfoLabel1.TabIndex = 57
        Me.InfoLabel1.Text = "InfoLabel1"
        '
        'ComboSelector1
        '
        Me.ComboSelector1.Location = New System.Drawing.Point(100, 20)
        Me.ComboSelector1.Name = "ComboSelector1"
        Me.ComboSelector1.Size = New System.Drawing.Size(190, 20)
        Me.ComboSelector1.TabIndex = 58
        '
        'InfoLabel2
        '
        Me.InfoLabel2.Location = New System.Drawing.Point(8, 49)
        Me.InfoLabel2.Name = "InfoLabel2"
        Me.InfoLabel2.Size = New System.Drawing.Size(90, 18)
        Me.InfoLabel2.TabIndex = 59
        Me.InfoLabel2.Text = "InfoLabel2"
        '
        'ComboSelector2
        '
        Me.ComboSelector2.Location = New System.Drawing.Point(100, 46)
        Me.ComboSelector2.Name = "ComboSelector2"
        Me.ComboSelector2.Size = New System.Drawing.Size(190, 20)
        Me.ComboSelector2.TabIndex = 60
        '
        'InfoLabel3
        '
        Me.InfoLabel3.Location = New System.Drawing.Point(8, 75)
        Me.InfoLabel3.Name = "InfoLabel3"
        Me.InfoLabel3.Size = New System.Drawing.Size(90, 18)
        Me.InfoLabel3.TabIndex = 61
        Me.InfoLabel3.Text = "InfoLabel3"
        '
        'ComboSelector3
        '
        Me.ComboSelector3.Location = New System.Drawing.Point(100, 72)
        Me.ComboSelector3.Name = "ComboSelector3"
        Me.ComboSelector3.Size = New System.Drawing.Size(190, 20)
        Me.ComboSelector3.TabIndex = 62
        '
        'InfoLabel4
        '
        Me.InfoLabel4.Location = New System.Drawing.Point(8, 101)
        Me.InfoLabel4.Name = "InfoLabel4"
        Me.InfoLabel4.Size = New System.Drawing.Size(90, 18)
        Me.InfoLabel4.TabIndex = 63
        Me.InfoLabel4.Text = "InfoLabel4"
        '
        'ComboSelector4
        '
        Me.ComboSelector4.Location = New System.Drawing.Point(100, 98)
        Me.ComboSelector4.Name = "ComboSelector4"
        Me.ComboSelector4.Size = New System.Drawing.Size(190, 20)
        Me.ComboSelector4.TabIndex = 64
        '
        'InfoLabel5
        '
        Me.InfoLabel5.Location = New System.Drawing.Point(8, 127)
        Me.InfoLabel5.Name = "InfoLabel5"
        Me.InfoLabel5.Size = New System.Drawing.Size(90, 18)
        Me.InfoLabel5.TabIndex = 65
        Me.InfoLabel5.Text = "InfoLabel5"
        '
        'ComboSelector5
        '
        Me.ComboSelector5.Location = New System.Drawing.Point(100, 124)
        Me.ComboSelector5.Name = "ComboSelector5"
        Me.ComboSelector5.Size = New System.Drawing.Size(190, 20)
        Me.ComboSelector5.TabIndex = 66
        '
        'ActionButton1
        '
        Me.ActionButton1.Location = New System.Drawing.Point(8, 150)
        Me.ActionButton1.Name = "ActionButton1"
        Me.ActionButton1.Size = New System.Drawing.Size(138, 24)
        Me.ActionButton1.TabIndex = 67
        Me.ActionButton1.Text = "ActionButton1"
        '
        'ActionButton2
        '
        Me.ActionButton2.Location = New System.Drawing.Point(154, 150)
        Me.ActionButton2.Name = "ActionButton2"
        Me.ActionButton2.Size = New System.Drawing.Size(138, 24)
        Me.ActionButton2.TabIndex = 68
        Me.ActionButton2.Text = "ActionButton2"
        '
        'ActionButton3
        '
        Me.ActionButton3.Location = New System.Drawing.Point(8, 176)
        Me.ActionButton3.Name = "ActionButton3"
        Me.ActionButton3.Size = New System.Drawing.Size(138, 24)
        Me.ActionButton3.TabIndex = 69
        Me.ActionButton3.Text = "ActionButton3"
        '
        'ActionButton4
        '
        Me.ActionButton4.Location = New System.Drawing.Point(154, 176)
        Me.ActionButton4.Name = "ActionButton4"
        Me.ActionButton4.Size = New System.Drawing.Size(138, 24)
        Me.ActionButton4.TabIndex = 70
        Me.ActionButton4.Text = "ActionButton4"
        '
        'ExtraGroup
        '
        Me.ExtraGroup.Location = New System.Drawing.Point(8, 1658)
        Me.ExtraGroup.Name = "ExtraGroup"
        Me.ExtraGroup.Size = New System.Drawing.Size(300, 80)
        Me.ExtraGroup.TabIndex = 71
        Me.ExtraGroup.Text = "Extra"
        Me.ExtraGroup.Controls.Add(Me.ExtraOption1)
        Me.ExtraGroup.Controls.Add(Me.ExtraOption2)
        '
        'ExtraOption1
        '
        Me.ExtraOption1.Location = New System.Drawing.Point(8, 20)
        Me.ExtraOption1.Name = "ExtraOption1"
        Me.ExtraOption1.Size = New System.Drawing.Size(284, 24)
        Me.ExtraOption1.TabIndex = 72
        Me.ExtraOption1.Text = "ExtraOption1"
        '
        'ExtraOption2
        '
        Me.ExtraOption2.Location = New System.Drawing.Point(8, 48)
        Me.ExtraOption2.Name = "ExtraOption2"
        Me.ExtraOption2.Size = New System.Drawing.Size(284, 24)
        Me.ExtraOption2.TabIndex = 73
        Me.ExtraOption2.Text = "ExtraOption2"
        '
        'ModeGroup
        '
        Me.ModeGroup.Location = New System.Drawing.Point(8, 1744)
        Me.ModeGroup.Name = "ModeGroup"
        Me.ModeGroup.Size = New System.Drawing.Size(300, 110)
        Me.ModeGroup.TabIndex = 74
        Me.ModeGroup.Text = "Mode"
        Me.ModeGroup.Controls.Add(Me.ModeRadio1)
        Me.ModeGroup.Controls.Add(Me.ModeRadio2)
        Me.ModeGroup.Controls.Add(Me.ModeRadio3)
        '
        'ModeRadio1
        '
        Me.ModeRadio1.Location = New System.Drawing.Point(8, 20)
        Me.ModeRadio1.Name = "ModeRadio1"
        Me.ModeRadio1.Size = New System.Drawing.Size(284, 24)
        Me.ModeRadio1.TabIndex = 75
        Me.ModeRadio1.Text = "ModeRadio1"
        '
        'ModeRadio2
        '
        Me.ModeRadio2.Location = New System.Drawing.Point(8, 48)
        Me.ModeRadio2.Name = "ModeRadio2"
        Me.ModeRadio2.Size = New System.Drawing.Size(284, 24)
        Me.ModeRadio2.TabIndex = 76
        Me.ModeRadio2.Text = "ModeRadio2"
        '
        'ModeRadio3
        '
        Me.ModeRadio3.Location = New System.Drawing.Point(8, 76)
        Me.ModeRadio3.Name = "ModeRadio3"
        Me.ModeRadio3.Size = New System.Drawing.Size(284, 24)
        Me.ModeRadio3.TabIndex = 77
        Me.ModeRadio3.Text = "ModeRadio3"
        '
        'PathLabel
        '
        Me.PathLabel.Location = New System.Drawing.Point(8, 1860)
        Me.PathLabel.Name = "PathLabel"
        Me.PathLabel.Size = New System.Drawing.Size(300, 20)
        Me.PathLabel.TabIndex = 78
        Me.PathLabel.Text = "PathLabel"
        '
        'PathTextBox
        '
        Me.PathTextBox.Location = New System.Drawing.Point(8, 1886)
        Me.PathTextBox.Name = "PathTextBox"
        Me.PathTextBox.Size = New System.Drawing.Size(300, 20)
        Me.PathTextBox.TabIndex = 79
        '
        'BrowseButton
        '
        Me.BrowseButton.Location = New System.Drawing.Point(8, 1912)
        Me.BrowseButton.Name = "BrowseButton"
        Me.BrowseButton.Size = New System.Drawing.Size(140, 24)
        Me.BrowseButton.TabIndex = 80
        Me.BrowseButton.Text = "BrowseButton"
        '
        'StartupCheck
        '
        Me.StartupCheck.Location = New System.Drawing.Point(8, 1942)
        Me.StartupCheck.Name = "StartupCheck"
        Me.StartupCheck.Size = New System.Drawing.Size(300, 24)
        Me.StartupCheck.TabIndex = 81
        Me.StartupCheck.Text = "StartupCheck"
        '
        'TimeoutLabel
        '
        Me.TimeoutLabel.Location = New System.Drawing.Point(8, 1972)
        Me.TimeoutLabel.Name = "TimeoutLabel"
        Me.TimeoutLabel.Size = New System.Drawing.Size(300, 20)
        Me.TimeoutLabel.TabIndex = 82
        Me.TimeoutLabel.Text = "TimeoutLabel"
        '
        'StatusLabel
        '
        Me.StatusLabel.Location = New System.Drawing.Point(8, 1998)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(300, 20)
        Me.StatusLabel.TabIndex = 83
        Me.StatusLabel.Text = "StatusLabel"
        '
        'VersionLabel
        '
        Me.VersionLabel.Location = New System.Drawing.Point(8, 2024)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(300, 20)
        Me.VersionLabel.TabIndex = 84
        Me.VersionLabel.Text = "VersionLabel"
        '
        'InputTextBox
        '
        Me.InputTextBox.Location = New System.Drawing.Point(8, 2050)
        Me.InputTextBox.Name = "InputTextBox"
        Me.InputTextBox.Size = New System.Drawing.Size(300, 20)
        Me.InputTextBox.TabIndex = 85
        '
        'RecordProgressBar
        '
        Me.RecordProgressBar.Location = New System.Drawing.Point(8, 2076)
        Me.RecordProgressBar.Name = "RecordProgressBar"
        Me.RecordProgressBar.Size = New System.Drawing.Size(300, 20)
        Me.RecordProgressBar.TabIndex = 86
        Me.RecordProgressBar.Maximum = Integer.MaxValue
        '
        'TransactionButton
        '
        Me.TransactionButton.Location = New System.Drawing.Point(8, 2102)
        Me.TransactionButton.Name = "TransactionButton"
        Me.TransactionButton.Size = New System.Drawing.Size(140, 28)
        Me.TransactionButton.TabIndex = 87
        Me.TransactionButton.Text = "TransactionButton"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(8, 2136)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(300, 20)
        Me.TextBox59.TabIndex = 88
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(8, 2162)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(300, 20)
        Me.TextBox60.TabIndex = 89
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(8, 2188)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(300, 20)
        Me.TextBox61.TabIndex = 90
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(8, 2214)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(300, 20)
        Me.TextBox9.TabIndex = 91
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(8, 2240)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(300, 20)
        Me.TextBox11.TabIndex = 92
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(8, 2266)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(300, 20)
        Me.TextBox14.TabIndex = 93
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(8, 2292)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(300, 20)
        Me.TextBox16.TabIndex = 94
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(8, 2318)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(300, 20)
        Me.TextBox18.TabIndex = 95
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(8, 2344)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(300, 20)
        Me.TextBox20.TabIndex = 96
        '
        'SidePanel
        '
        Me.SidePanel.Location = New System.Drawing.Point(0, 0)
        Me.SidePanel.Name = "SidePanel"
        Me.SidePanel.Size = New System.Drawing.Size(340, 640)
        Me.SidePanel.TabIndex = 97
        Me.SidePanel.AutoScroll = True
        Me.SidePanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.SidePanel.Controls.Add(Me.ConnectionGroup)
        Me.SidePanel.Controls.Add(Me.CredentialsGroup)
        Me.SidePanel.Controls.Add(Me.StartupGroup)
        Me.SidePanel.Controls.Add(Me.ManualGroup)
        Me.SidePanel.Controls.Add(Me.DelayGroup)
        Me.SidePanel.Controls.Add(Me.RecoveryGroup)
        Me.SidePanel.Controls.Add(Me.LogGroup)
        Me.SidePanel.Controls.Add(Me.ConfigGroup)
        Me.SidePanel.Controls.Add(Me.ComboGroup)
        Me.SidePanel.Controls.Add(Me.ExtraGroup)
        Me.SidePanel.Controls.Add(Me.ModeGroup)
        Me.SidePanel.Controls.Add(Me.PathLabel)
        Me.SidePanel.Controls.Add(Me.PathTextBox)
        Me.SidePanel.Controls.Add(Me.BrowseButton)
        Me.SidePanel.Controls.Add(Me.StartupCheck)
        Me.SidePanel.Controls.Add(Me.TimeoutLabel)
        Me.SidePanel.Controls.Add(Me.StatusLabel)
        Me.SidePanel.Controls.Add(Me.VersionLabel)
        Me.SidePanel.Controls.Add(Me.InputTextBox)
        Me.SidePanel.Controls.Add(Me.RecordProgressBar)
        Me.SidePanel.Controls.Add(Me.TransactionButton)
        Me.SidePanel.Controls.Add(Me.TextBox59)
        Me.SidePanel.Controls.Add(Me.TextBox60)
        Me.SidePanel.Controls.Add(Me.TextBox61)
        Me.SidePanel.Controls.Add(Me.TextBox9)
        Me.SidePanel.Controls.Add(Me.TextBox11)
        Me.SidePanel.Controls.Add(Me.TextBox14)
        Me.SidePanel.Controls.Add(Me.TextBox16)
        Me.SidePanel.Controls.Add(Me.TextBox18)
        Me.SidePanel.Controls.Add(Me.TextBox20)
        '
        'ButtonPanel
        '
        Me.ButtonPanel.Location = New System.Drawing.Point(0, 716)
        Me.ButtonPanel.Name = "ButtonPanel"
        Me.ButtonPanel.Size = New System.Drawing.Size(1280, 44)
        Me.ButtonPanel.TabIndex = 98
        Me.ButtonPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonPanel.Controls.Add(Me.SaveButton)
        Me.ButtonPanel.Controls.Add(Me.TestButton)
        Me.ButtonPanel.Controls.Add(Me.CloseButton)
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(12, 8)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(110, 28)
        Me.SaveButton.TabIndex = 99
        Me.SaveButton.Text = "SaveButton"
        '
        'TestButton
        '
        Me.TestButton.Location = New System.Drawing.Point(132, 8)
        Me.TestButton.Name = "TestButton"
        Me.TestButton.Size = New System.Drawing.Size(110, 28)
        Me.TestButton.TabIndex = 100
        Me.TestButton.Text = "TestButton"
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(252, 8)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(110, 28)
        Me.CloseButton.TabIndex = 101
        Me.CloseButton.Text = "CloseButton"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1280, 760)
        Me.Controls.Add(Me.SidePanel)
        Me.Controls.Add(Me.ButtonPanel)
        Me.IsMdiContainer = True
        Me.Name = "MainForm"
        Me.Text = "MainForm"
        Me.ConnectionGroup.ResumeLayout(False)
        Me.CredentialsGroup.ResumeLayout(False)
        Me.StartupGroup.ResumeLayout(False)
        Me.ManualGroup.ResumeLayout(False)
        Me.DelayGroup.ResumeLayout(False)
        Me.RecoveryGroup.ResumeLayout(False)
        Me.LogGroup.ResumeLayout(False)
        Me.ConfigGroup.ResumeLayout(False)
        Me.ComboGroup.ResumeLayout(False)
        Me.ExtraGroup.ResumeLayout(False)
        Me.ModeGroup.ResumeLayout(False)
        Me.ButtonPanel.ResumeLayout(False)
        Me.SidePanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
