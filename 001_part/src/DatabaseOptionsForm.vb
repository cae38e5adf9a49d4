' Declares the controls and state of a settings dialog: text boxes, labels, check boxes, combo
' boxes, buttons and group boxes for connection, authentication, logging, export, report, filter,
' schedule, path, format, encryption, preview and mapping options. Alongside the controls it keeps
' one ADODB connection, command and recordset, flags for connection and busy state, and string
' fields for server, credentials, paths and the chosen source, target, mapping and export
' settings. An ANSI import of ShellExecuteA from shell32.dll is declared for handing files or
' operations to the Windows shell. Construction runs the field initializers and then
' InitializeComponent. Disposal releases the component container before handing off to the base
' form.
Imports ADODB
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class DatabaseOptionsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public WithEvents hostTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Every control field is declared WithEvents. Handlers written with a Handles clause on a
    ''' field attach to whatever control that field currently holds, and they move over
    ''' automatically when the field is reassigned.
    ''' </summary>
    Public WithEvents portTextBox As System.Windows.Forms.TextBox
    Public WithEvents userTextBox As System.Windows.Forms.TextBox
    Public WithEvents hostLabel As System.Windows.Forms.Label
    Public WithEvents portLabel As System.Windows.Forms.Label
    Public WithEvents userLabel As System.Windows.Forms.Label
    Public WithEvents connectionGroup As System.Windows.Forms.GroupBox
    Public WithEvents windowsAuthRadio As System.Windows.Forms.RadioButton
    Public WithEvents sqlAuthRadio As System.Windows.Forms.RadioButton
    Public WithEvents authGroup As System.Windows.Forms.GroupBox
    Public WithEvents passwordTextBox As System.Windows.Forms.TextBox
    Public WithEvents passwordLabel As System.Windows.Forms.Label
    Public WithEvents databaseLabel As System.Windows.Forms.Label
    Public WithEvents timeoutLabel As System.Windows.Forms.Label
    Public WithEvents serverLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' From here on the controls are Friend rather than Public. The class itself is Friend, so both
    ''' levels give the same reach: code inside this assembly only.
    ''' </summary>
    Friend WithEvents optionsPanel As System.Windows.Forms.Panel
    Friend WithEvents okButton As System.Windows.Forms.Button
    Friend WithEvents cancelButton As System.Windows.Forms.Button
    Friend WithEvents applyButton As System.Windows.Forms.Button
    Friend WithEvents enableLogCheck As System.Windows.Forms.CheckBox
    Friend WithEvents logGroup As System.Windows.Forms.GroupBox
    Friend WithEvents logErrorsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents logWarningsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents logInfoCheck As System.Windows.Forms.CheckBox
    Friend WithEvents logDebugCheck As System.Windows.Forms.CheckBox
    Friend WithEvents logSqlCheck As System.Windows.Forms.CheckBox
    Friend WithEvents logTimingCheck As System.Windows.Forms.CheckBox
    Friend WithEvents logFileCheck As System.Windows.Forms.CheckBox
    Friend WithEvents exportGroup As System.Windows.Forms.GroupBox
    Friend WithEvents exportHeadersCheck As System.Windows.Forms.CheckBox
    Friend WithEvents exportQuotesCheck As System.Windows.Forms.CheckBox
    Friend WithEvents exportNullsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents exportFooterCheck As System.Windows.Forms.CheckBox
    Friend WithEvents exportCsvCheck As System.Windows.Forms.CheckBox
    Friend WithEvents exportXmlCheck As System.Windows.Forms.CheckBox
    Friend WithEvents exportJsonCheck As System.Windows.Forms.CheckBox
    Friend WithEvents exportAppendCheck As System.Windows.Forms.CheckBox
    Friend WithEvents exportOverwriteCheck As System.Windows.Forms.CheckBox
    Friend WithEvents exportZipCheck As System.Windows.Forms.CheckBox
    Friend WithEvents exportEncryptCheck As System.Windows.Forms.CheckBox
    Friend WithEvents exportPreviewCheck As System.Windows.Forms.CheckBox
    Friend WithEvents reportGroup As System.Windows.Forms.GroupBox
    Friend WithEvents reportTitleCheck As System.Windows.Forms.CheckBox
    Friend WithEvents reportDatesCheck As System.Windows.Forms.CheckBox
    Friend WithEvents reportTotalsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents reportChartsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents filterGroup As System.Windows.Forms.GroupBox
    Friend WithEvents filterActiveCheck As System.Windows.Forms.CheckBox
    Friend WithEvents filterDeletedCheck As System.Windows.Forms.CheckBox
    Friend WithEvents filterArchivedCheck As System.Windows.Forms.CheckBox
    Friend WithEvents scheduleGroup As System.Windows.Forms.GroupBox
    Friend WithEvents scheduleDailyCheck As System.Windows.Forms.CheckBox
    Friend WithEvents scheduleWeeklyCheck As System.Windows.Forms.CheckBox
    Friend WithEvents scheduleMonthlyCheck As System.Windows.Forms.CheckBox
    Friend WithEvents pathGroup As System.Windows.Forms.GroupBox
    Friend WithEvents outputPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents templatePathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents logPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents backupPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents tempPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents outputPathLabel As System.Windows.Forms.Label
    Friend WithEvents templatePathLabel As System.Windows.Forms.Label
    Friend WithEvents logPathLabel As System.Windows.Forms.Label
    Friend WithEvents backupPathLabel As System.Windows.Forms.Label
    Friend WithEvents tempPathLabel As System.Windows.Forms.Label
    Friend WithEvents formatGroup As System.Windows.Forms.GroupBox
    Friend WithEvents encodingCombo As System.Windows.Forms.ComboBox
    Friend WithEvents delimiterCombo As System.Windows.Forms.ComboBox
    Friend WithEvents dateFormatCombo As System.Windows.Forms.ComboBox
    Friend WithEvents numberFormatCombo As System.Windows.Forms.ComboBox
    Friend WithEvents languageCombo As System.Windows.Forms.ComboBox
    Friend WithEvents browseOutputButton As System.Windows.Forms.Button
    Friend WithEvents browseTemplateButton As System.Windows.Forms.Button
    Friend WithEvents browseLogButton As System.Windows.Forms.Button
    Friend WithEvents resetButton As System.Windows.Forms.Button
    Friend WithEvents encodingLabel As System.Windows.Forms.Label
    Friend WithEvents delimiterLabel As System.Windows.Forms.Label
    Friend WithEvents dateFormatLabel As System.Windows.Forms.Label
    Friend WithEvents numberFormatLabel As System.Windows.Forms.Label
    Friend WithEvents languageLabel As System.Windows.Forms.Label
    Friend WithEvents encryptGroup As System.Windows.Forms.GroupBox
    Friend WithEvents compressCheck As System.Windows.Forms.CheckBox
    Friend WithEvents verifyCheck As System.Windows.Forms.CheckBox
    Friend WithEvents previewGroup As System.Windows.Forms.GroupBox
    Friend WithEvents previewLabel As System.Windows.Forms.Label
    Friend WithEvents previewTextBox As System.Windows.Forms.TextBox
    Friend WithEvents previewSourceLabel As System.Windows.Forms.Label
    Friend WithEvents previewSourceCombo As System.Windows.Forms.ComboBox
    Friend WithEvents previewStatusLabel As System.Windows.Forms.Label
    Friend WithEvents previewNotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents previewNotesLabel As System.Windows.Forms.Label
    Friend WithEvents previewCountLabel As System.Windows.Forms.Label
    Friend WithEvents previewModeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents previewSortCombo As System.Windows.Forms.ComboBox
    Friend WithEvents previewFilterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents previewRefreshButton As System.Windows.Forms.Button
    Friend WithEvents previewExportButton As System.Windows.Forms.Button
    Friend WithEvents sourceCombo As System.Windows.Forms.ComboBox
    Friend WithEvents targetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents mappingCombo As System.Windows.Forms.ComboBox
    Friend WithEvents mappingButton As System.Windows.Forms.Button
    Friend WithEvents sourceLabel As System.Windows.Forms.Label
    Friend WithEvents targetLabel As System.Windows.Forms.Label
    Friend WithEvents mappingLabel As System.Windows.Forms.Label
    Friend WithEvents statusLabel As System.Windows.Forms.Label

    ''' <summary>
    ''' These three ADODB COM objects are created by field initializers. VB runs those at the start
    ''' of each construction, before the constructor body, so every new instance of the form holds
    ''' its own connection, command and recordset before anything connects.
    ''' </summary>
    Private _dbConnection As New ADODB.Connection
    Private _dbCommand As New ADODB.Command
    Private _dbRecordset As New ADODB.Recordset
    ''' <summary>
    ''' _isConnected and _isBusy start as False, the Boolean default. The string fields below start
    ''' as Nothing, so code that reads them before they are assigned must allow for Nothing.
    ''' </summary>
    Private _isConnected As Boolean
    Private _isBusy As Boolean
    Private _connectionString As String
    Private _serverName As String
    Private _databaseName As String
    Private _userName As String
    Private _password As String
    Private _outputFolder As String
    Private _templateFile As String
    Private _logFile As String
    Private _lastError As String
    ''' <summary>
    ''' Unlike the fields above, these setting fields are Public. Other code in the assembly can
    ''' read or set the chosen source, target, mapping, format, logging, export, report and schedule
    ''' values directly, without going through the controls.
    ''' </summary>
    Public _selectedSource As String
    Public _selectedTarget As String
    Public _autoRun As Boolean
    Public _selectedMapping As String
    Public _selectedFormat As String
    Public _enableLogging As Boolean
    Public _exportPath As String
    Public _exportFormat As String
    Public _reportTitle As String
    Public _scheduleTime As String
    Public _schedulePeriod As String

    ''' <summary>
    ''' A Declare with no Ansi, Unicode or Auto modifier marshals String arguments as ANSI, which
    ''' matches the A entry point. The four string parameters are passed as null-terminated strings,
    ''' and nShowCmd is a window show command. The Win32 function returns a value above 32 on
    ''' success, so any caller should test the result against 32 rather than against zero.
    ''' </summary>
    Private Declare Function ShellExecuteA Lib "shell32.dll" _
    Alias "ShellExecuteA" _
    (ByVal hwnd As Integer, ByVal lpOperation As String,
    ByVal lpFile As String, ByVal lpParameters As String,
    ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor. Its body only calls
    ''' InitializeComponent, so the ADODB objects from the field initializers already exist when
    ''' that call starts.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only when the call comes through Dispose rather than from the
        ' finalizer, so managed components are released only in that case. The IsNot Nothing test
        ' covers a form whose component container was never created.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' The base call runs whether or not the container was disposed, so the Form can still
        ' release its window handle and its own resources on both the Dispose path and the
        ' finalizer path.
        MyBase.Dispose(disposing)
    End Sub

End Class
