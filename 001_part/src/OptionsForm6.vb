' Defines the fields and lifetime of a Windows options form. It holds the form's controls, one
' ADODB connection, command and recordset, status flags, path and query strings, and a
' ShellExecute import. The constructor runs InitializeComponent before anything else and then
' copies the dialog reference. Dispose releases the component container before handing off to the
' base form.
Imports ADODB
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports System.IO
Imports System.Data.OleDb
Imports System.Management
Imports System.Data.SqlClient
Imports Microsoft.Win32

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class OptionsForm6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the components that must be disposed along with the form; Dispose releases it only
    ''' when it is not Nothing.
    ''' </summary>
    Private _componentContainer As System.ComponentModel.IContainer
    Public HelpToolTip As System.Windows.Forms.ToolTip
    Public WithEvents PrimaryTextBox As System.Windows.Forms.TextBox
    Public WithEvents SecondaryTextBox As System.Windows.Forms.TextBox
    Public WithEvents PrimaryLabel As System.Windows.Forms.Label
    Public WithEvents PrimaryGroup As System.Windows.Forms.GroupBox
    Public WithEvents PrimaryRadio As System.Windows.Forms.RadioButton
    Public WithEvents SecondaryRadio As System.Windows.Forms.RadioButton
    Public WithEvents SecondaryGroup As System.Windows.Forms.GroupBox
    Public WithEvents ThirdTextBox As System.Windows.Forms.TextBox
    Public FileDialog As System.Windows.Forms.OpenFileDialog
    Public WithEvents ThirdLabel As System.Windows.Forms.Label
    Public WithEvents FourthLabel As System.Windows.Forms.Label
    Public WithEvents FifthLabel As System.Windows.Forms.Label
    Public WithEvents SixthLabel As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFour As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFive As System.Windows.Forms.ComboBox
    Friend WithEvents ActionButtonOne As System.Windows.Forms.Button
    Friend WithEvents ActionButtonTwo As System.Windows.Forms.Button
    Friend WithEvents ActionButtonThree As System.Windows.Forms.Button
    Friend WithEvents ActionButtonFour As System.Windows.Forms.Button
    Friend WithEvents ComboLabelOne As System.Windows.Forms.Label
    Friend WithEvents ComboLabelTwo As System.Windows.Forms.Label
    Friend WithEvents ComboLabelThree As System.Windows.Forms.Label
    Friend WithEvents ComboLabelFour As System.Windows.Forms.Label
    Friend WithEvents ComboLabelFive As System.Windows.Forms.Label
    Friend WithEvents SummaryGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SummaryCheckBoxOne As System.Windows.Forms.CheckBox
    Friend WithEvents SummaryCheckBoxTwo As System.Windows.Forms.CheckBox
    Friend WithEvents BrowseButton As System.Windows.Forms.Button

    ''' <summary>
    ''' As New creates these three ADODB objects when the form is constructed, so each form instance
    ''' keeps its own connection, command and recordset for its whole lifetime.
    ''' </summary>
    Dim _dbConnection As New ADODB.Connection
    Dim _dbCommand As New ADODB.Command
    Dim _dbRecordset As New ADODB.Recordset
    Dim _isLoaded As Boolean
    Dim _isBusy As Boolean
    Dim _connectionString As String
    Dim _tableName As String
    Dim _queryText As String
    Dim _statusText As String
    Dim _filePath As String
    Dim _outputPath As String
    ''' <summary>
    ''' Binds to the ANSI entry point, so string arguments are marshalled as ANSI; the Win32
    ''' function returns a value above 32 on success.
    ''' </summary>
    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" ( _
    ByVal hwnd As Integer, _
    ByVal operation As String, _
     ByVal file As String, _
     ByVal parameters As String, _
     ByVal directory As String, _
     ByVal showCmd As Integer) _
 As Integer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent, so openFileDialog receives whatever that call left in
        ' FileDialog, and both names then refer to the same dialog object.
        openFileDialog = FileDialog
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' True only on an explicit Dispose call; when called from a finalizer, the managed
        ' container is left alone.
        If disposing Then
            If Me._componentContainer IsNot Nothing Then
                Me._componentContainer.Dispose()
            End If
        End If
        ' Called on every path so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub
End Class
