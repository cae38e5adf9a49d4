' Declares the controls, the ADO database objects and the working fields of an options form, along
' with a Windows shell entry point. Constructing the form runs InitializeComponent before anything
' else. Dispose releases the component container first and then hands off to the base Form.
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class OptionsForm8
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Public HelpTips As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to this control's events, and assigning a new control
    ''' to the field moves those handlers to it.
    ''' </summary>
    Public WithEvents _pathTextBox As System.Windows.Forms.TextBox
    Public SourcePicker As System.Windows.Forms.OpenFileDialog
    Public WithEvents _pathLabel As System.Windows.Forms.Label
    Public WithEvents _nameLabel As System.Windows.Forms.Label
    Public WithEvents _sizeLabel As System.Windows.Forms.Label
    Public WithEvents _dateLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend limits these controls to the same assembly, while the Public fields above can be
    ''' reached from any assembly.
    ''' </summary>
    Friend WithEvents _moveUpButton As System.Windows.Forms.Button
    Friend WithEvents _moveDownButton As System.Windows.Forms.Button
    Friend WithEvents _mappingLabel As System.Windows.Forms.Label
    Friend WithEvents _encodingLabel As System.Windows.Forms.Label
    Friend WithEvents _delimiterLabel As System.Windows.Forms.Label
    Friend WithEvents _qualifierLabel As System.Windows.Forms.Label
    Friend WithEvents _sourceLabel As System.Windows.Forms.Label
    Friend WithEvents _optionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _trimValuesCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _skipBlankCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _previewGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _previewButton As System.Windows.Forms.Button
    Friend WithEvents _previewTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _filterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _filterLabel As System.Windows.Forms.Label
    Friend WithEvents _sortGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _sortAscendingRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _sortDescendingRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _summaryGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _totalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _countTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _averageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _totalLabel As System.Windows.Forms.Label
    Friend WithEvents _countLabel As System.Windows.Forms.Label
    Friend WithEvents _averageLabel As System.Windows.Forms.Label

    Private _pendingState As Object
    Private _cachedItem As Object
    Private _lastPath As String
    ''' <summary>
    ''' Field initializers run before the constructor body, so each form instance gets its own
    ''' connection, command and recordset before InitializeComponent runs.
    ''' </summary>
    Private _dbConnection As ADODB.Connection = New ADODB.Connection
    Private _dbCommand As ADODB.Command = New ADODB.Command
    Private _dbRecordset As ADODB.Recordset = New ADODB.Recordset
    Private _isBusy As Boolean
    Private _isLoaded As Boolean
    Private _connectionString As String
    Private _sqlText As String
    Private _tableName As String
    Private _outputPath As String
    Private _templatePath As String
    Private _userName As String

    ''' <summary>
    ''' VBByRefStr passes each String by reference as an ANSI buffer, so the callee's changes are
    ''' copied back into the caller's variables; a return value above 32 means the shell call
    ''' succeeded.
    ''' </summary>
    Private Declare Function ShellExecuteA Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpOperation As String, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpFile As String, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpParameters As String, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpDirectory As String, ByVal nShowCmd As Integer) As Integer

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True, meaning the call came from
        ' Dispose and not from the finalizer.
        If disposing Then
            ' _components stays Nothing if no container-owned components were created, so it is
            ' checked before use.
            If _components IsNot Nothing Then
                _components.Dispose()
            End If
        End If
        ' The base call runs on every path, so the Form always releases its own handle and child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub
End Class
