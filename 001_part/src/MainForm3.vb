' A designer-generated partial Windows Forms class. It declares the form's controls as event-bound
' fields, ADODB connection, command and recordset objects, connection-setting strings and two
' flags, plus Win32 entry points for launching shell actions and closing service handles. Field
' initializers create the ADODB objects when the form is constructed, and the constructor then
' builds the control tree through InitializeComponent. Dispose releases the components container
' before handing off to the base Form, so it works both when called directly and during
' finalization.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class MainForm3
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with a Handles clause bind to these controls. Assigning a
    ''' different control to one of these fields moves those handlers onto the new instance. Until
    ''' InitializeComponent runs, every field here is Nothing.
    ''' </summary>
    Friend WithEvents _hostTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _hostLabel As System.Windows.Forms.Label
    Friend WithEvents _portLabel As System.Windows.Forms.Label
    Friend WithEvents _userLabel As System.Windows.Forms.Label
    Friend WithEvents _passwordLabel As System.Windows.Forms.Label
    Friend WithEvents _driverComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _databaseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _userTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _passwordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _portTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _modeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _levelComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _formatComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _encodingComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _browseButton As System.Windows.Forms.Button
    Friend WithEvents _saveButton As System.Windows.Forms.Button
    Friend WithEvents _testButton As System.Windows.Forms.Button
    Friend WithEvents _cancelButton As System.Windows.Forms.Button
    Friend WithEvents _timeoutLabel As System.Windows.Forms.Label
    Friend WithEvents _sizeLabel As System.Windows.Forms.Label
    Friend WithEvents _resetButton As System.Windows.Forms.Button
    Friend WithEvents _limitLabel As System.Windows.Forms.Label
    Friend WithEvents _refreshButton As System.Windows.Forms.Button
    Friend WithEvents _applyButton As System.Windows.Forms.Button
    Friend WithEvents _nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _aliasTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _nameLabel As System.Windows.Forms.Label
    Friend WithEvents _aliasLabel As System.Windows.Forms.Label
    Friend WithEvents _connectionGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _localRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _remoteRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _securityGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _keyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _keyLabel As System.Windows.Forms.Label
    Friend WithEvents _optionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _autoConnectCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _verboseCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _loggingGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _logPathLabel As System.Windows.Forms.Label
    Friend WithEvents _logLevelLabel As System.Windows.Forms.Label
    Friend WithEvents _logSizeLabel As System.Windows.Forms.Label
    Friend WithEvents _cacheGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _cacheEnabledCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _cacheCompressCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _displayGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _showGridCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _showToolbarCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _showStatusCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _wrapTextCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _highlightCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _autoSaveCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _confirmCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _backupCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _exportCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _importCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _filterGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _filterAllCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _filterErrorsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _filterWarningsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _filterInfoCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _filterDebugCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _filterTraceCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _filterFatalCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _filterCustomCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _previewPanel As System.Windows.Forms.Panel
    Friend WithEvents _previewLabel As System.Windows.Forms.Label
    Friend WithEvents _noteLabel As System.Windows.Forms.Label
    Friend WithEvents _hintLabel As System.Windows.Forms.Label
    Friend WithEvents _noteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _hintTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _statusLabel As System.Windows.Forms.Label
    Friend WithEvents _toolTip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' These fields use short type names, so they depend on the imports in effect resolving
    ''' CheckBox and GroupBox to the Windows Forms types. Otherwise they behave like the fully
    ''' qualified fields above.
    ''' </summary>
    Friend WithEvents _retryCheck As CheckBox
    Friend WithEvents _pauseCheck As CheckBox
    Friend WithEvents _resumeCheck As CheckBox
    Friend WithEvents _debugCheck As CheckBox
    Friend WithEvents _traceCheck As CheckBox
    Friend WithEvents _warnCheck As CheckBox
    Friend WithEvents _errorCheck As CheckBox
    Friend WithEvents _infoCheck As CheckBox
    Friend WithEvents _silentCheck As CheckBox
    Friend WithEvents _advancedGroup As GroupBox
    Friend WithEvents _extraGroup As GroupBox
    Friend WithEvents _enableLogCheck As CheckBox
    Friend WithEvents _historyGroup As GroupBox
    Friend WithEvents _bottomGroup As GroupBox

    ''' <summary>
    ''' As New creates these COM objects as field initializers. In Visual Basic those run after the
    ''' base constructor and before the body of New, so they exist before InitializeComponent is
    ''' called.
    ''' </summary>
    Private _databaseConnection As New ADODB.Connection
    Private _databaseCommand As New ADODB.Command
    Private _recordSet As New ADODB.Recordset

    ''' <summary>
    ''' Both flags start as False. Any code that reads them before setting them sees "not connected"
    ''' and "no unsaved changes".
    ''' </summary>
    Private _isConnected As Boolean
    Private _isDirty As Boolean

    ''' <summary>
    ''' These strings start as Nothing, not as empty strings. Code that reads them before assignment
    ''' must allow for Nothing.
    ''' </summary>
    Private _serverName As String
    Private _userName As String
    Private _passwordValue As String
    Private _databaseName As String
    Private _portNumber As String
    Private _logFolder As String

    ''' <summary>
    ''' A Declare statement with no Ansi, Unicode or Auto modifier marshals String arguments as
    ''' ANSI. That matches the ShellExecuteA alias. The window handle and the return value are typed
    ''' as 32-bit Integer. A return value above 32 signals success.
    ''' </summary>
    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    ''' <summary>
    ''' This closes a handle obtained from the service control manager. It returns nonzero on
    ''' success and zero on failure. The handle is passed as a 32-bit Integer.
    ''' </summary>
    Private Declare Function CloseServiceHandle Lib "advapi32.dll" (ByVal hSCObject As Integer) As Integer

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor. InitializeComponent must
    ''' run first, because every control field stays Nothing until it creates and lays them out.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The disposing argument is True when Dispose() is called explicitly and False when called
    ''' from the finalizer. Managed components are released only in the first case, because during
    ''' finalization they may already have been collected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' _components is checked for Nothing because it is assigned only when the form holds
            ' components that need a container.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            ' Placing this call in Finally makes the base Form always release its own resources,
            ' even if disposing the components container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
