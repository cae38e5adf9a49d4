' Designer-generated part of a Windows Forms dialog that declares its controls, a set of ADODB
' connection, command and recordset objects, and plain fields for connection details, query text
' and output settings. Construction runs the field initializers first, so the ADODB objects exist
' before InitializeComponent builds the controls. Disposal releases the designer component
' container before handing off to the base form. A Declare binding to the shell's ShellExecuteA
' function is also part of the class.
Imports System.Data.OleDb
Imports ADODB

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend NotInheritable Class DataOptionsForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    Public HelpToolTip As System.Windows.Forms.ToolTip

    ''' <summary>
    ''' WithEvents lets handlers bind with Handles clauses, and assigning a new control to the field
    ''' moves those handlers onto it.
    ''' </summary>
    Public WithEvents OptionCheckBox01 As CheckBox

    Public WithEvents PrimaryRadioButton As RadioButton

    Public WithEvents SecondaryRadioButton As RadioButton

    Public WithEvents ModeGroupBox As GroupBox

    Public WithEvents ModeTextBox As TextBox

    Public WithEvents ModeLabel As Label

    Public WithEvents ModeDescriptionLabel As Label

    Public WithEvents ModeHintLabel As Label

    Public WithEvents ModeNoteLabel As Label

    Friend WithEvents FourthComboBox As ComboBox

    Friend WithEvents FifthComboBox As ComboBox

    Friend WithEvents FourthActionButton As Button

    Friend WithEvents FifthActionButton As Button

    Friend WithEvents SixthActionButton As Button

    Friend WithEvents SeventhActionButton As Button

    Friend WithEvents NinthLabel01 As Label

    Friend WithEvents NinthLabel02 As Label

    Friend WithEvents NinthLabel03 As Label

    Friend WithEvents NinthLabel04 As Label

    Friend WithEvents NinthLabel05 As Label

    Friend WithEvents TenthGroupBox As GroupBox

    Friend WithEvents OptionCheckBox32 As CheckBox

    Friend WithEvents OptionCheckBox33 As CheckBox

    Friend WithEvents EleventhGroupBox As GroupBox

    Friend WithEvents EleventhLabel01 As Label

    Friend WithEvents EleventhTextBox As TextBox

    Friend WithEvents EleventhLabel02 As Label

    Friend WithEvents SixthComboBox As ComboBox

    Friend WithEvents EleventhLabel03 As Label

    Friend WithEvents TwelfthTextBox As TextBox

    Friend WithEvents TwelfthLabel01 As Label

    Friend WithEvents TwelfthLabel02 As Label

    Friend WithEvents SeventhComboBox As ComboBox

    Friend WithEvents EighthComboBox As ComboBox

    Friend WithEvents ThirteenthTextBox As TextBox

    Friend WithEvents EighthActionButton As Button

    Friend WithEvents NinthActionButton As Button

    Friend WithEvents NinthComboBox As ComboBox

    Friend WithEvents TenthComboBox As ComboBox

    Friend WithEvents EleventhComboBox As ComboBox

    Friend WithEvents TenthActionButton As Button

    Friend WithEvents ThirteenthLabel01 As Label

    Friend WithEvents ThirteenthLabel02 As Label

    Friend WithEvents ThirteenthLabel03 As Label

    Friend WithEvents ThirteenthLabel04 As Label

    ''' <summary>
    ''' Created when the form instance is constructed, so the connection, command and recordset
    ''' share the form's lifetime rather than a single method call.
    ''' </summary>
    Dim _connection As New ADODB.Connection

    Dim _command As New ADODB.Command

    'Decleramos la variable Record Set
    Dim _recordset As New ADODB.Recordset

    'Declaramos nuestras varibles a utilizar
    Dim IsLoaded As Boolean
    ''' <summary>
    ''' These Boolean flags start as False and the String fields as Nothing rather than an empty
    ''' string until code assigns them.
    ''' </summary>
    Dim IsDirty As Boolean
    Dim ServerName As String
    Dim DatabaseName As String
    Dim UserName As String
    Dim Password As String
    Dim CommandText As String
    Dim FilterText As String
    Dim SelectedTableName As String
    Dim ReportTitle As String
    Dim OutputPath As String

    'Declaramos variables para ejecutar la aplicación automaticamente
    Public SourcePath, TargetPath As String
    Public IsEnabledOne As Boolean
    Public FirstLabelText, SecondLabelText As String
    Public IsEnabledTwo As Boolean
    Public FirstValue, SecondValue As String
    Public ThirdValue, FourthValue As String
    Public FifthValue As String
    ''' <summary>
    ''' Calls the ANSI ShellExecute export, where a return value above 32 means success and 32 or
    ''' less is an error code.
    ''' </summary>
    Private Declare Function ShellExecuteA Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal operation As String, ByVal file As String, ByVal parameters As String, ByVal directory As String, ByVal showCommand As Integer) As Integer

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposing is True only for an explicit Dispose call, so the managed component container
        ' is released just in that case.
        If disposing Then
            If _components IsNot Nothing Then
                _components.Dispose()
            End If
        End If
        ' The base call runs in both cases so the form can release its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
