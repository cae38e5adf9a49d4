' A Windows Forms dialog whose controls cover file, export, query, log, timeout, theme and locale
' settings. Each instance also holds its own ADODB connection, command and recordset objects,
' flags for connection and load state, last-used values, and public fields that callers read or
' set directly. The constructor builds the control tree through InitializeComponent. Dispose
' releases the designer component container before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend NotInheritable Class DatabaseSettingsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind event handlers to these controls, so assigning a
    ''' different control to one of these fields moves its handlers to the new control.
    ''' </summary>
    Friend WithEvents _fileGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _filePathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _fileNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _filePathLabel As System.Windows.Forms.Label
    Friend WithEvents _fileNameLabel As System.Windows.Forms.Label
    Friend WithEvents _overwriteCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _exportGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _exportCsvRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _exportXmlRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _exportButton As System.Windows.Forms.Button
    Friend WithEvents _importButton As System.Windows.Forms.Button
    Friend WithEvents _queryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _queryLabel As System.Windows.Forms.Label
    Friend WithEvents _runQueryButton As System.Windows.Forms.Button
    Friend WithEvents _buttonPanel As System.Windows.Forms.Panel
    Friend WithEvents _statusLabel As System.Windows.Forms.Label
    Friend WithEvents _messageLabel As System.Windows.Forms.Label
    Friend WithEvents _progressLabel As System.Windows.Forms.Label
    Friend WithEvents _toolTip As System.Windows.Forms.ToolTip
    Friend WithEvents _confirmCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _silentCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _reportGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _showReportCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _logGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _logPathLabel As System.Windows.Forms.Label
    Friend WithEvents _logPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _logLevelLabel As System.Windows.Forms.Label
    Friend WithEvents _logLevelComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _timeoutLabel As System.Windows.Forms.Label
    Friend WithEvents _timeoutTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _retryLabel As System.Windows.Forms.Label
    Friend WithEvents _limitLabel As System.Windows.Forms.Label
    Friend WithEvents _limitComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _priorityComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _commandTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _applyButton As System.Windows.Forms.Button
    Friend WithEvents _okButton As System.Windows.Forms.Button
    Friend WithEvents _themeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _languageComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _localeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _resetButton As System.Windows.Forms.Button
    Friend WithEvents _versionLabel As System.Windows.Forms.Label
    Friend WithEvents _hintLabel As System.Windows.Forms.Label
    Friend WithEvents _noteLabel As System.Windows.Forms.Label
    Friend WithEvents _footerLabel As System.Windows.Forms.Label

    ''' <summary>
    ''' As New creates these ADODB objects during construction, before the constructor body calls
    ''' InitializeComponent, so they exist even before any control does.
    ''' </summary>
    Dim _connection As New ADODB.Connection
    Dim _command As New ADODB.Command
    Dim _recordset As New ADODB.Recordset

    ''' <summary>
    ''' Both flags start as False until code sets them.
    ''' </summary>
    Dim _isConnected As Boolean
    Dim _isLoaded As Boolean

    ''' <summary>
    ''' The last-used values start as Nothing, not as empty strings, so code reading them must allow
    ''' for Nothing.
    ''' </summary>
    Dim _lastHost As String
    Dim _lastPort As String
    Dim _lastUser As String
    Dim _lastDatabase As String
    Dim _lastSource As String
    Dim _lastTarget As String
    Dim _lastFormat As String
    Dim _lastEncoding As String
    Dim _lastQuery As String

    ''' <summary>
    ''' Public fields give other code unvalidated read and write access, so anything read here may
    ''' hold whatever a caller last assigned.
    ''' </summary>
    Public HostName As String
    Public UserName As String
    Public UseSsl As Boolean
    Public DatabaseName As String
    Public OutputPath As String
    Public IsVerbose As Boolean
    Public ExportFormat As String
    Public FilterText As String
    Public LogPath As String
    Public ReportPath As String
    Public ThemeName As String

    ''' <summary>
    ''' This binds the ANSI entry point, so the string arguments are marshalled as ANSI text. Under
    ''' the Win32 contract, a return value greater than 32 means success.
    ''' </summary>
    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal Hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer

    ''' <summary>
    ''' Until InitializeComponent has run, every control field is Nothing, so nothing should touch
    ''' the controls before this call.
    ''' </summary>
    Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' When disposing is False, the call comes from the finalizer, so managed components
            ' are left alone and only the base cleanup runs.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
