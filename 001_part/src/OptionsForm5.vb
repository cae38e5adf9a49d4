' Declares a Windows service settings form: its controls, ADO connection, command and recordset
' objects, and Win32 entry points for the service control manager, shell execution and raw string
' copying. The constructor builds the form, and Dispose releases its component container before
' the base form cleans up. The service calls follow the Win32 order: open the manager, open a
' service through that handle, query it, then close both handles.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class OptionsForm5
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer
    Public InfoToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ServiceNameBox As System.Windows.Forms.TextBox
    Friend WithEvents ServiceNameLabel As System.Windows.Forms.Label
    Friend WithEvents ServiceGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DisplayNameBox As System.Windows.Forms.TextBox
    Friend WithEvents DisplayNameLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents StartTypeLabel As System.Windows.Forms.Label
    Friend WithEvents ErrorControlLabel As System.Windows.Forms.Label
    Friend WithEvents StartModeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ServiceTypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ErrorControlCombo As System.Windows.Forms.ComboBox
    Friend WithEvents LoadOrderCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ServerCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _applyButton As System.Windows.Forms.Button
    Friend WithEvents _refreshButton As System.Windows.Forms.Button
    Friend WithEvents _browseButton As System.Windows.Forms.Button
    Friend WithEvents _closeButton As System.Windows.Forms.Button
    Friend WithEvents ServiceInfoLabel As System.Windows.Forms.Label
    Friend WithEvents DependencyInfoLabel As System.Windows.Forms.Label
    Friend WithEvents ControlInfoLabel As System.Windows.Forms.Label
    Friend WithEvents AccessInfoLabel As System.Windows.Forms.Label
    Friend WithEvents ErrorInfoLabel As System.Windows.Forms.Label
    Friend WithEvents _optionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AutoRefreshCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ConfirmChangesCheck As System.Windows.Forms.CheckBox

    Public ConfigPath As String

    ''' <summary>
    ''' These ADO objects are created by field initializers, which run before the constructor body
    ''' and so before InitializeComponent.
    ''' </summary>
    Private _dbConnection As New ADODB.Connection
    Private _dbCommand As New ADODB.Command
    Private _dbRecordset As New ADODB.Recordset

    ''' <summary>
    ''' Both flags start as False.
    ''' </summary>
    Private _isLoading, _isDirty As Boolean
    ''' <summary>
    ''' These strings start as Nothing until assigned.
    ''' </summary>
    Private _lastServiceName, _lastDisplayName, _lastBinaryPath, _lastAccount, _lastDependencies, _lastLoadOrderGroup As String

    Private Declare Function ShellExecuteA Lib "shell32.dll" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    ''' <summary>
    ''' Every handle returned by OpenSCManagerA or OpenServiceA has to be released through this
    ''' call.
    ''' </summary>
    Private Declare Function CloseServiceHandle Lib "advapi32.dll" (ByVal hSCObject As Integer) As Integer

    Private Declare Function QueryServiceStatus Lib "advapi32.dll" (ByVal hService As Integer, ByRef lpServiceStatus As ServiceStatus) As Integer
    ''' <summary>
    ''' Needs a manager handle from OpenSCManagerA and returns 0 on failure.
    ''' </summary>
    Private Declare Function OpenServiceA Lib "advapi32.dll" (ByVal hSCManager As Integer, ByVal lpServiceName As String, ByVal dwDesiredAccess As Integer) As Integer
    ''' <summary>
    ''' A Nothing machine name makes Win32 open the manager on the local computer.
    ''' </summary>
    Private Declare Function OpenSCManagerA Lib "advapi32.dll" (ByVal lpMachineName As String, ByVal lpDatabaseName As String, ByVal dwDesiredAccess As Integer) As Integer

    ''' <summary>
    ''' The buffer is passed as the first byte of a byte array. If cbBufSize is too small, the call
    ''' fails and pcbBytesNeeded receives the size required.
    ''' </summary>
    Private Declare Function QueryServiceConfigA Lib "advapi32.dll" (ByVal hService As Integer, ByRef lpServiceConfig As Byte, ByVal cbBufSize As Integer, ByRef pcbBytesNeeded As Integer) As Integer

    ''' <summary>
    ''' Copies a null-terminated ANSI string from a raw address. The destination string must already
    ''' be long enough, because lstrcpyA does not check length.
    ''' </summary>
    Private Declare Function lstrcpyA Lib "kernel32" (ByVal lpString1 As String, ByVal lpString2 As Integer) As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit dispose, not on the finalizer path.
        If disposing Then
            If _components IsNot Nothing Then
                _components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
