<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class OptionsForm2
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned managed components are released only when Dispose is called explicitly. On the
        ' finalizer path (disposing False), other managed objects must not be touched.
        If disposing Then
            ' The container may never have been created, so it is checked before disposing.
            If _components IsNot Nothing Then
                _components.Dispose()
            End If
        End If
        ' This runs on both paths so the base form always frees its window handle.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    Public HelpTips As System.Windows.Forms.ToolTip
    Public WithEvents ServiceCombo As System.Windows.Forms.ComboBox
    Public WithEvents DriveCombo As System.Windows.Forms.ComboBox
    Public WithEvents StartCheck As System.Windows.Forms.CheckBox
    Public WithEvents ServiceLabel As System.Windows.Forms.Label
    Public WithEvents DriveLabel As System.Windows.Forms.Label
    Public WithEvents ServiceGroup As System.Windows.Forms.GroupBox
    Public WithEvents HostBox As System.Windows.Forms.TextBox
    Public WithEvents PortBox As System.Windows.Forms.TextBox
    Public WithEvents BrowseButton As System.Windows.Forms.Button
    Public WithEvents PathLabel As System.Windows.Forms.Label
    Public WithEvents PathGroup As System.Windows.Forms.GroupBox
    Public WithEvents PathBox As System.Windows.Forms.TextBox
    Public WithEvents UserBox As System.Windows.Forms.TextBox
    Public WithEvents UserLabel As System.Windows.Forms.Label
    Public WithEvents PasswordLabel As System.Windows.Forms.Label
    Public WithEvents AccountGroup As System.Windows.Forms.GroupBox
    Public WithEvents PasswordBox As System.Windows.Forms.TextBox
    Public OpenDialog As System.Windows.Forms.OpenFileDialog
    Public WithEvents InfoLabelOne As System.Windows.Forms.Label
    Public WithEvents InfoLabelTwo As System.Windows.Forms.Label
    Public WithEvents InfoLabelThree As System.Windows.Forms.Label
    Public WithEvents InfoLabelFour As System.Windows.Forms.Label
    Friend WithEvents FooterPanel As System.Windows.Forms.Panel
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents ActionButton04 As System.Windows.Forms.Button
    Friend WithEvents CaptionLabel01 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel02 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel03 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel04 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel05 As System.Windows.Forms.Label
    Friend WithEvents OptionCheck30 As System.Windows.Forms.CheckBox

    Private _selectedItem, _tagValue As Object
    Private _connectionString, _hostName, _cachedUserName, _cachedPassword, _cachedPath, _cachedDriveName, _cachedServiceName, _cachedDisplayName, _cachedBinaryPath, _cachedDescription As String
    Private _connection As New ADODB.Connection
    Private _command As New ADODB.Command
    Private _recordset As New ADODB.Recordset
    Private _isBusy, _isDirty As Boolean
    Public TargetPath As String
    Public ServiceName As String
    Public AutoStart As Boolean
    Public DisplayName As String
    Public Account As String
    Public Enabled As Boolean
    Public BinaryPath As String
    Public Description As String
    Public Dependencies As String
    Public LoadOrderGroup As String
    Public Secret As String
    ''' <summary>
    ''' The A suffix selects the ANSI entry points, so String arguments are marshalled as ANSI text.
    ''' </summary>
    Private Declare Function ShellExecuteA Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal operation As String, ByVal file As String, ByVal parameters As String, ByVal directory As String, ByVal showCmd As Integer) As Integer
    ''' <summary>
    ''' Every handle returned by OpenSCManagerA or OpenServiceA must be passed here exactly once, or
    ''' the service manager keeps it open.
    ''' </summary>
    Private Declare Function CloseServiceHandle Lib "advapi32.dll" Alias "CloseServiceHandle" (ByVal hSCObject As Integer) As Integer
    Private Declare Function QueryServiceStatus Lib "advapi32.dll" Alias "QueryServiceStatus" (ByVal hService As Integer, ByRef serviceStatus As ServiceStatus) As Integer
    ''' <summary>
    ''' hSCManager is a handle from OpenSCManagerA and desiredAccess is the access wanted on the
    ''' service. It returns 0 if the service is not installed or access is denied.
    ''' </summary>
    Private Declare Function OpenServiceA Lib "advapi32.dll" Alias "OpenServiceA" (ByVal hSCManager As Integer, ByVal serviceName As String, ByVal desiredAccess As Integer) As Integer
    ''' <summary>
    ''' Nothing for machineName or databaseName means the local machine and the active database.
    ''' desiredAccess is the requested access mask, and 0 is returned on failure.
    ''' </summary>
    Private Declare Function OpenSCManagerA Lib "advapi32.dll" Alias "OpenSCManagerA" (ByVal machineName As String, ByVal databaseName As String, ByVal desiredAccess As Integer) As Integer
    ''' <summary>
    ''' serviceConfig is passed ByRef as the first element of a byte array that must hold at least
    ''' bufSize bytes. If the buffer is too small, the call returns 0 and bytesNeeded receives the
    ''' size needed, so callers usually query once for the size and then again with that size.
    ''' </summary>
    Private Declare Function QueryServiceConfigA Lib "advapi32.dll" Alias "QueryServiceConfigA" (ByVal hService As Integer, ByRef serviceConfig As Byte, ByVal bufSize As Integer, ByRef bytesNeeded As Integer) As Integer
    ''' <summary>
    ''' This copies the null-terminated ANSI string found at address source into destination. The
    ''' destination must already be long enough, because lstrcpyA does not check its size.
    ''' </summary>
    Private Declare Function lstrcpyA Lib "kernel32" Alias "lstrcpyA" (ByVal destination As String, ByVal source As Integer) As Integer

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.InitializeComponent()
        ' Setting MdiParent makes this form an MDI child, so it opens inside the main window.
        ' WinForms throws ArgumentException if that form's IsMdiContainer is not True.
        ' InitializeComponent has to run before this line.
        Me.MdiParent = My.Forms.MainForm
        ' The main form is shown after the parent is assigned. An MDI child only appears inside
        ' its parent's client area, so it cannot be seen while the parent is hidden.
        My.Forms.MainForm.Show()
    End Sub

End Class
