' Declares a designer-backed settings dialog whose controls sit in ten group boxes of text boxes,
' labels, check boxes, combo boxes and buttons. Alongside them it keeps string fields for a server
' host, port, user name, password, database name and connection string, and for a Windows service
' name, display name and binary path. The constructor creates an ADODB connection, command and
' recordset before InitializeComponent runs, so these objects already exist for anything the form
' does afterwards. Win32 declarations give the form ANSI access to the service control manager, to
' service status and configuration queries, and to shell launching. Dispose releases the designer
' component container, then hands off to the base form.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class OptionsForm3
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private Components As System.ComponentModel.IContainer

    ''' <summary>
    ''' HelpTips lacks WithEvents, so no Handles clause can bind to it; the WithEvents fields below
    ''' let Handles clauses wire their events, and assigning a new control to one of them moves
    ''' those handlers to the new instance.
    ''' </summary>
    Public HelpTips As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The first group's controls are Public while later groups are Friend, but because the class
    ''' itself is Friend, both are reachable only from inside the same assembly.
    ''' </summary>
    Public WithEvents FirstGroupBox As System.Windows.Forms.GroupBox
    Public WithEvents FirstTextBox1 As System.Windows.Forms.TextBox
    Public WithEvents FirstTextBox2 As System.Windows.Forms.TextBox
    Public WithEvents FirstTextBox3 As System.Windows.Forms.TextBox
    Public WithEvents FirstTextBox4 As System.Windows.Forms.TextBox
    Public WithEvents FirstLabel1 As System.Windows.Forms.Label
    Public WithEvents FirstLabel2 As System.Windows.Forms.Label
    Public WithEvents FirstLabel3 As System.Windows.Forms.Label
    Public WithEvents FirstLabel4 As System.Windows.Forms.Label
    Public WithEvents FirstLabel5 As System.Windows.Forms.Label
    Public WithEvents FirstLabel6 As System.Windows.Forms.Label
    Public WithEvents FirstLabel7 As System.Windows.Forms.Label
    Friend WithEvents FirstPanel As System.Windows.Forms.Panel
    Friend WithEvents FirstButton1 As System.Windows.Forms.Button
    Friend WithEvents FirstButton2 As System.Windows.Forms.Button
    Friend WithEvents FirstButton3 As System.Windows.Forms.Button
    Friend WithEvents FirstCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SecondGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SecondTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents SecondTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents SecondTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents SecondTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents SecondTextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents SecondLabel1 As System.Windows.Forms.Label
    Friend WithEvents SecondLabel2 As System.Windows.Forms.Label
    Friend WithEvents SecondLabel3 As System.Windows.Forms.Label
    Friend WithEvents SecondLabel5 As System.Windows.Forms.Label
    Friend WithEvents SecondLabel6 As System.Windows.Forms.Label
    Friend WithEvents ThirdGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ThirdCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ThirdCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents ThirdCheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents ThirdCheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents ThirdCheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents ThirdCheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents ThirdCheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents FourthGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FourthCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents FourthCheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents FourthCheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents FourthCheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents FourthCheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents FourthCheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents FourthCheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents FourthCheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents FourthCheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents FourthCheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents FourthCheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents FifthGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FifthCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents FifthCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents FifthCheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents FifthCheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents SixthGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SixthCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents SixthCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents SixthCheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents SeventhGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SeventhCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents SeventhCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents SeventhCheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents EighthGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents EighthTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents EighthTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents EighthTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents EighthTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents EighthTextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents EighthLabel1 As System.Windows.Forms.Label
    Friend WithEvents EighthLabel2 As System.Windows.Forms.Label
    Friend WithEvents EighthLabel3 As System.Windows.Forms.Label
    Friend WithEvents EighthLabel4 As System.Windows.Forms.Label
    Friend WithEvents EighthLabel5 As System.Windows.Forms.Label
    Friend WithEvents NinthGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents NinthComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents NinthComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents NinthComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents NinthComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents NinthComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents NinthButton1 As System.Windows.Forms.Button
    Friend WithEvents NinthButton2 As System.Windows.Forms.Button
    Friend WithEvents NinthButton3 As System.Windows.Forms.Button
    Friend WithEvents NinthButton4 As System.Windows.Forms.Button
    Friend WithEvents NinthLabel1 As System.Windows.Forms.Label
    Friend WithEvents NinthLabel2 As System.Windows.Forms.Label
    Friend WithEvents NinthLabel3 As System.Windows.Forms.Label
    Friend WithEvents NinthLabel4 As System.Windows.Forms.Label
    Friend WithEvents NinthLabel5 As System.Windows.Forms.Label
    Friend WithEvents TenthGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TenthCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TenthCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents TenthTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TenthLabel1 As System.Windows.Forms.Label
    Friend WithEvents TenthTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TenthLabel2 As System.Windows.Forms.Label
    Friend WithEvents TenthTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TenthLabel3 As System.Windows.Forms.Label

    ''' <summary>
    ''' Held as fields so every method of the form shares one connection, command and recordset
    ''' rather than creating them per call.
    ''' </summary>
    Private DbConnection As ADODB.Connection
    Private DbCommand As ADODB.Command
    Private DbRecordset As ADODB.Recordset

    ''' <summary>
    ''' Class-level Dim fields are Private; both flags start as False until code assigns them.
    ''' </summary>
    Dim IsLoaded, IsRunning As Boolean
    ''' <summary>
    ''' Every string here starts as Nothing until assigned, so code reading one early must allow for
    ''' Nothing.
    ''' </summary>
    Dim ServerHost, ServerPort, UserName, Password, DatabaseName, ConnectionString, ServiceName, ServiceDisplayName, ServiceBinaryPath As String
    ''' <summary>
    ''' Other code in the assembly can read or set these Public fields directly, with no validation
    ''' or change notification.
    ''' </summary>
    Public PublicText1, PublicText2 As String
    Public PublicFlag1 As Boolean
    Public PublicText3, PublicText4 As String
    Public PublicFlag2 As Boolean
    Public PublicText5, PublicText6, PublicText7, PublicText8, PublicText9 As String

    ''' <summary>
    ''' A Declare with no Ansi or Unicode modifier marshals String arguments as ANSI, matching the A
    ''' entry point; a String passed as Nothing becomes a null pointer, and a return value above 32
    ''' means the launch succeeded.
    ''' </summary>
    Private Declare Function ShellExecuteA Lib "shell32.dll" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    ''' <summary>
    ''' Closes a handle obtained from OpenSCManagerA or OpenServiceA; each successful open needs one
    ''' matching close.
    ''' </summary>
    Private Declare Function CloseServiceHandle Lib "advapi32.dll" (ByVal hSCObject As Integer) As Integer
    ''' <summary>
    ''' Fills the ServiceStatus structure passed by reference with the service's current state; a
    ''' zero return means the call failed and the structure's contents should not be used.
    ''' </summary>
    Private Declare Function QueryServiceStatus Lib "advapi32.dll" (ByVal hService As Integer, ByRef lpServiceStatus As ServiceStatus) As Integer
    ''' <summary>
    ''' Requires an open manager handle from OpenSCManagerA and returns zero if the service does not
    ''' exist or the requested access is refused.
    ''' </summary>
    Private Declare Function OpenServiceA Lib "advapi32.dll" (ByVal hSCManager As Integer, ByVal lpServiceName As String, ByVal dwDesiredAccess As Integer) As Integer
    ''' <summary>
    ''' Nothing for the machine name targets the local computer, and Nothing for the database name
    ''' selects the active services database; the access mask limits what later calls on the
    ''' returned handle may do.
    ''' </summary>
    Private Declare Function OpenSCManagerA Lib "advapi32.dll" (ByVal lpMachineName As String, ByVal lpDatabaseName As String, ByVal dwDesiredAccess As Integer) As Integer
    ''' <summary>
    ''' ByRef Byte passes the address of a single byte, so the caller passes the first element of a
    ''' byte array to receive the variable-length configuration. A first call with a size of zero
    ''' fails and reports the required size in pcbBytesNeeded, which then sizes the array for a
    ''' second call.
    ''' </summary>
    Private Declare Function QueryServiceConfigA Lib "advapi32.dll" (ByVal hService As Integer, ByRef lpServiceConfig As Byte, ByVal cbBufSize As Integer, ByRef pcbBytesNeeded As Integer) As Integer
    ''' <summary>
    ''' Copies the null-terminated ANSI string found at the address in lpString2 into lpString1,
    ''' turning an address from a native structure into text; the destination String must already be
    ''' long enough, since lstrcpyA does not check its length.
    ''' </summary>
    Private Declare Function lstrcpyA Lib "kernel32" (ByVal lpString1 As String, ByVal lpString2 As Integer) As Integer

    <System.Diagnostics.DebuggerNonUserCode()>
    Sub New()
        ' Created before InitializeComponent so they are not Nothing during designer setup or
        ' during any control event raised while it runs.
        DbConnection = New ADODB.Connection
        DbCommand = New ADODB.Command
        DbRecordset = New ADODB.Recordset
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components is disposed only on an explicit Dispose call; on the finalizer path, where
        ' disposing is False, other managed objects may already have been finalized, so only the
        ' base class runs.
        If disposing Then
            ' Components remains Nothing unless something assigned it, and this check avoids a
            ' NullReferenceException in that case.
            If Components IsNot Nothing Then
                Components.Dispose()
            End If
        End If
        ' Runs whatever the value of disposing, so the base form still releases its window handle
        ' and child controls.
        MyBase.Dispose(disposing)
    End Sub

End Class
