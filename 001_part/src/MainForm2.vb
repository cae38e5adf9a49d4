' Declares the designer-side half of a Windows Forms window: the controls it exposes, ADODB
' connection, command and recordset objects held as instance fields, private string and Boolean
' state, and two Win32 functions bound through Declare. The constructor only runs
' InitializeComponent, and Dispose releases the components container before handing disposal to
' the base form.
Imports ADODB
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

#Region "Código generado por el Diseñador de Windows Forms "

    'Requerido por el Diseñador de Windows Forms
    Private Components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared without WithEvents, so Handles clauses can't bind its events.
    ''' </summary>
    Public HintTooltip As ToolTip

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call, not from a finalizer. The
        ' Nothing check covers a form that created no components.
        If disposing Then
            If Components IsNot Nothing Then Components.Dispose()
        End If
        ' Base disposal runs whether disposing is True or False.
        MyBase.Dispose(disposing)
    End Sub

    Public WithEvents TitleTextBox As System.Windows.Forms.TextBox
    Public WithEvents TitleLabel As System.Windows.Forms.Label
    Public WithEvents DetailsGroup As System.Windows.Forms.GroupBox
    Public WithEvents NameTextBox As System.Windows.Forms.TextBox
    Public WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Public WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Public WithEvents NameLabel As System.Windows.Forms.Label
    Public WithEvents AddressLabel As System.Windows.Forms.Label
    Public WithEvents PhoneLabel As System.Windows.Forms.Label
    Public WithEvents GenderGroup As System.Windows.Forms.GroupBox
    Public WithEvents MaleRadio As System.Windows.Forms.RadioButton
    Public WithEvents FemaleRadio As System.Windows.Forms.RadioButton
    Public WithEvents StatusGroup As System.Windows.Forms.GroupBox
    Public WithEvents NoteTextBox As System.Windows.Forms.TextBox
    Public WithEvents NoteLabel As System.Windows.Forms.Label
    Public WithEvents StatusLabel As System.Windows.Forms.Label
    Public WithEvents DateLabel As System.Windows.Forms.Label
    Public WithEvents SummaryLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' These controls are Friend, so they are reachable only inside this assembly, unlike the
    ''' Public ones above.
    ''' </summary>
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents RefreshButton As System.Windows.Forms.Button
    Friend WithEvents HintLabel1 As System.Windows.Forms.Label
    Friend WithEvents HintLabel2 As System.Windows.Forms.Label
    Friend WithEvents HintLabel3 As System.Windows.Forms.Label
    Friend WithEvents HintLabel4 As System.Windows.Forms.Label
    Friend WithEvents HintLabel5 As System.Windows.Forms.Label
    Friend WithEvents FlagsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FlagCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents FlagCheckBox2 As System.Windows.Forms.CheckBox
#End Region

    ''' <summary>
    ''' Each ADODB object is built by New when the form is constructed and is shared by every member
    ''' of the form.
    ''' </summary>
    Dim DbConnection As New Connection
    Dim DbCommand As New Command
    Dim DbRecordset As New Recordset

    Dim _isLoaded As Boolean

    Dim _isDirty As Boolean

    Dim _connectionString As String

    Dim _userName As String

    Dim _queryText As String

    Dim _lastError As String

    Dim _filePath As String

    Dim _statusText As String

#Region "Funciones de la API de Windows"
    ''' <summary>
    ''' VBByRefStr passes each String ByRef as an ANSI buffer, so the callee can change the caller's
    ''' variables. The window handle and result are 32-bit Integers.
    ''' </summary>
    Private Declare Ansi Function ShellExecuteA Lib "shell32.dll" Alias "ShellExecuteA"(ByVal hwnd As Integer, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpOperation As String, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpFile As String, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpParameters As String, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    Private Declare Ansi Function CloseServiceHandle Lib "advapi32.dll" Alias "CloseServiceHandle"(ByVal hSCObject As Integer) As Integer
#End Region

End Class
