' A settings form whose designer half declares its controls and the data it carries. The
' constructor builds the controls through InitializeComponent. Fields hold ADODB database objects,
' text describing a Windows service, and public paths and flags for other code to read and set.
' The Win32 declarations support querying the service control manager and shell-launching files.
' Dispose releases the components container before handing off to the base form.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class OptionsForm
	Inherits Form

	''' <summary>
	''' Holds the components the designer registers, such as the tooltip. Dispose releases this
	''' container only when disposing is true.
	''' </summary>
	Private _components As System.ComponentModel.IContainer
	Public _toolTip As ToolTip
	Public WithEvents OptionCheck01 As CheckBox
	Public WithEvents InputText01 As TextBox
	Public WithEvents CaptionLabel01 As Label
	Public WithEvents CaptionLabel02 As Label
	Public WithEvents CaptionLabel03 As Label
	Public WithEvents CaptionLabel04 As Label
	Friend WithEvents ChoiceCombo04 As ComboBox
	Friend WithEvents ChoiceCombo05 As ComboBox
	Friend WithEvents ActionButton04 As Button
	Friend WithEvents ActionButton05 As Button
	Friend WithEvents ActionButton06 As Button
	Friend WithEvents ActionButton07 As Button
	Friend WithEvents CaptionLabel10 As Label
	Friend WithEvents CaptionLabel11 As Label
	Friend WithEvents CaptionLabel12 As Label
	Friend WithEvents CaptionLabel13 As Label
	Friend WithEvents CaptionLabel14 As Label
	Friend WithEvents OptionGroup09 As GroupBox
	Friend WithEvents InputText07 As TextBox
	Friend WithEvents InputText08 As TextBox
	Friend WithEvents InputText09 As TextBox
	Friend WithEvents InputText10 As TextBox
	Friend WithEvents InputText11 As TextBox
	Friend WithEvents CaptionLabel15 As Label
	Friend WithEvents CaptionLabel16 As Label
	Friend WithEvents CaptionLabel17 As Label
	Friend WithEvents CaptionLabel18 As Label
	Friend WithEvents CaptionLabel19 As Label
	Friend WithEvents OptionGroup10 As GroupBox
	Friend WithEvents CaptionLabel20 As Label
	Friend WithEvents InputText12 As TextBox
	Friend WithEvents CaptionLabel21 As Label
	Friend WithEvents ChoiceCombo06 As ComboBox
	Friend WithEvents CaptionLabel22 As Label
	Friend WithEvents InputText13 As TextBox
	Friend WithEvents CaptionLabel23 As Label
	Friend WithEvents CaptionLabel24 As Label
	Friend WithEvents ChoiceCombo07 As ComboBox
	Friend WithEvents ChoiceCombo08 As ComboBox
	Friend WithEvents InputText14 As TextBox
	Friend WithEvents ActionButton08 As Button
	Friend WithEvents ActionButton09 As Button
	Friend WithEvents ChoiceCombo09 As ComboBox
	Friend WithEvents ChoiceCombo10 As ComboBox
	Friend WithEvents ChoiceCombo11 As ComboBox
	Friend WithEvents ActionButton10 As Button
	Friend WithEvents CaptionLabel25 As Label
	Friend WithEvents CaptionLabel26 As Label
	Friend WithEvents CaptionLabel27 As Label
	Friend WithEvents CaptionLabel28 As Label
	''' <summary>
	''' These ADODB objects are created as each form instance initializes, before the constructor
	''' body calls InitializeComponent. None of them is opened here.
	''' </summary>
	Private _dbConnection As ADODB.Connection = New ADODB.Connection()
	Private _dbCommand As ADODB.Command = New ADODB.Command()
	Private _dbRecordset As ADODB.Recordset = New ADODB.Recordset()
	Private _isLoading As Boolean
	Private _isDirty As Boolean
	Private ServiceName As String
	Private DisplayName As String
	Private MachineName As String
	Private ConnectionString As String
	Private ProviderName As String
	Private BinaryPath As String
	Private StartName As String
	Private Description As String
	Private LastError As String
	Public ReportPath As String
	Public ReportTitle As String
	Public IsEnabled As Boolean
	Public SourceFolder As String
	Public TargetFolder As String
	Public IsAutoRun As Boolean
	Public LogFolder As String
	Public BackupFolder As String
	Public ExportFile As String
	Public ImportFile As String
	Public ConfigFile As String
	''' <summary>
	''' The "A" entry point takes ANSI strings, so the String arguments are marshalled as ANSI text.
	''' The result is an Integer handle value.
	''' </summary>
	Private Declare Function ShellExecuteA Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal operation As String, ByVal file As String, ByVal parameters As String, ByVal directory As String, ByVal showCmd As Integer) As Integer
	''' <summary>
	''' Every handle returned by OpenSCManagerA or OpenServiceA is released through this call, the
	''' service handle before the manager handle it came from.
	''' </summary>
	Private Declare Function CloseServiceHandle Lib "advapi32.dll" Alias "CloseServiceHandle" (ByVal hSCObject As Integer) As Integer
	Private Declare Function QueryServiceStatus Lib "advapi32.dll" Alias "QueryServiceStatus" (ByVal hService As Integer, ByRef serviceStatus As ServiceStatus) As Integer
	''' <summary>
	''' Needs a manager handle from OpenSCManagerA. The desiredAccess mask limits which later
	''' queries on the returned handle succeed.
	''' </summary>
	Private Declare Function OpenServiceA Lib "advapi32.dll" Alias "OpenServiceA" (ByVal hSCManager As Integer, ByVal serviceName As String, ByVal desiredAccess As Integer) As Integer
	Private Declare Function OpenSCManagerA Lib "advapi32.dll" Alias "OpenSCManagerA" (ByVal machineName As String, ByVal databaseName As String, ByVal desiredAccess As Integer) As Integer
	''' <summary>
	''' The config is written into a byte buffer passed by its first element, with bufSize as its
	''' length. If the buffer is too small, the call fails and bytesNeeded reports the size
	''' required, so callers typically call twice.
	''' </summary>
	Private Declare Function QueryServiceConfigA Lib "advapi32.dll" Alias "QueryServiceConfigA" (ByVal hService As Integer, ByRef serviceConfig As Byte, ByVal bufSize As Integer, ByRef bytesNeeded As Integer) As Integer
	''' <summary>
	''' Copies ANSI text at the address in source into destination. The destination string must
	''' already be long enough to hold it.
	''' </summary>
	Private Declare Function lstrcpyA Lib "kernel32" Alias "lstrcpyA" (ByVal destination As String, ByVal source As Integer) As Integer

	<System.Diagnostics.DebuggerNonUserCode()>
	Public Sub New()
		InitializeComponent()
	End Sub

	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		' The container is disposed only on an explicit Dispose, not during finalization.
		' MyBase.Dispose still runs in both cases so the form's own resources are freed.
		If disposing Then
			If _components IsNot Nothing Then
				_components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
End Class
