' A Windows Forms dialog whose fields hold its controls, with ADODB connection, command and
' recordset objects and string fields for server, database, user, password and file path.
' Constructing the form runs the field initializers and then InitializeComponent. Disposing
' releases the designer's component container before the base form cleans up.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class MainForm4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer
    Public ToolTips As System.Windows.Forms.ToolTip
    Public WithEvents _pathBox As TextBox
    Public WithEvents _nameBox As TextBox
    Public WithEvents _keyBox As TextBox
    Public WithEvents _pathLabel As Label
    Public WithEvents _nameLabel As Label
    Public WithEvents _keyLabel As Label
    Public WithEvents _connectionGroup As GroupBox
    Public WithEvents _serverBox As TextBox
    Public WithEvents _databaseBox As TextBox
    Public WithEvents _serverLabel As Label
    Public WithEvents _authGroup As GroupBox
    Public WithEvents _windowsAuthRadio As RadioButton
    Public WithEvents _sqlAuthRadio As RadioButton
    Public WithEvents _optionsGroup As GroupBox
    Public WithEvents _timeoutBox As TextBox
    Public OpenFileDialog1 As OpenFileDialog
    Public WithEvents _timeoutLabel As Label
    Public WithEvents _userLabel As Label
    Public WithEvents _passwordLabel As Label
    Public WithEvents _statusLabel As Label
    Friend WithEvents _buttonPanel As Panel
    Friend WithEvents _okButton As Button
    Friend WithEvents _sharedCheck As CheckBox
    Friend WithEvents _loadButton As Button
    Friend WithEvents _resetButton As Button
    Friend WithEvents _fileLabel As Label
    Friend WithEvents _folderLabel As Label
    Friend WithEvents _stateLabel As Label
    Friend WithEvents _hintLabel As Label
    Friend WithEvents _versionLabel As Label
    Friend WithEvents _summaryGroup As GroupBox
    Friend WithEvents _showSummaryCheck As CheckBox
    Friend WithEvents _confirmCheck As CheckBox
    Friend WithEvents _closeButton As Button

    Private _lastResult As Object
    Private _pendingValue As Object
    Private _connectionString As String
    ''' <summary>
    ''' These three ADODB objects are created with each form instance, because VB runs field
    ''' initializers right after MyBase.New returns and before InitializeComponent.
    ''' </summary>
    Private _connection As ADODB.Connection = New ADODB.ConnectionClass()
    Private _command As ADODB.Command = New ADODB.CommandClass()
    Private _recordset As ADODB.Recordset = New ADODB.RecordsetClass()
    Private _isConnected As Boolean
    Private _isDirty As Boolean
    Private _serverName As String
    Private _databaseName As String
    Private _userName As String
    Private _password As String
    Private _integratedSecurity As String
    Private _filePath As String

    ''' <summary>
    ''' With Declare and no Charset keyword, VB passes these strings as ANSI, which matches the A
    ''' entry point named by Alias.
    ''' </summary>
    Private Declare Function ShellExecuteA Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        ' The base Form must be built first, because InitializeComponent and the field
        ' initializers rely on it.
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only when Dispose is called directly, so _components is left
        ' alone when finalization is running.
        If disposing Then
            ' The Nothing check stops a NullReferenceException when _components was never
            ' assigned.
            If Not (_components Is Nothing) Then
                _components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
