' A Windows Forms dialog keeps references to a large set of controls arranged in eleven numbered
' group boxes, plus a few top-level controls and a button panel. ADODB connection, command and
' recordset objects are created as soon as the form is constructed, next to private and public
' string and Boolean state fields and an import of ShellExecuteA from shell32. Six of the
' top-level controls are exposed through Get/Set method pairs. Each setter is synchronized on the
' form instance and each getter is not. Dispose releases the designer component container only on
' an explicit dispose, then always hands off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend NotInheritable Class MainForm5
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Public rather than private, so code outside the form can read or replace the tooltip used
    ''' for help text on its controls.
    ''' </summary>
    Public HelpToolTip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' These six top-level controls are the only ones with Get/Set accessors below; every other
    ''' control field here is reachable only from inside the class.
    ''' </summary>
    Private _mainCheckBox As System.Windows.Forms.CheckBox
    Private _mainTextBox As System.Windows.Forms.TextBox
    Private _mainLabel As System.Windows.Forms.Label
    Private _secondLabel As System.Windows.Forms.Label
    Private _thirdLabel As System.Windows.Forms.Label
    Private _fourthLabel As System.Windows.Forms.Label
    Private _buttonPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' The three buttons have no accessors, so outside code cannot reach them through this class.
    ''' </summary>
    Private _firstButton As System.Windows.Forms.Button
    Private _secondButton As System.Windows.Forms.Button
    Private _thirdButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Declared ahead of _firstGroupBox and outside its lettered A to G series of check boxes.
    ''' </summary>
    Private _firstGroupMainCheck As System.Windows.Forms.CheckBox
    Private _firstGroupBox As System.Windows.Forms.GroupBox
    Private _firstGroupCheckA As System.Windows.Forms.CheckBox
    Private _firstGroupCheckB As System.Windows.Forms.CheckBox
    Private _firstGroupCheckC As System.Windows.Forms.CheckBox
    Private _firstGroupCheckD As System.Windows.Forms.CheckBox
    Private _firstGroupCheckE As System.Windows.Forms.CheckBox
    Private _firstGroupCheckF As System.Windows.Forms.CheckBox
    Private _firstGroupCheckG As System.Windows.Forms.CheckBox
    Private _secondGroupBox As System.Windows.Forms.GroupBox
    Private _secondGroupCheckA As System.Windows.Forms.CheckBox
    Private _secondGroupCheckB As System.Windows.Forms.CheckBox
    Private _secondGroupCheckC As System.Windows.Forms.CheckBox
    Private _secondGroupCheckD As System.Windows.Forms.CheckBox
    Private _secondGroupCheckE As System.Windows.Forms.CheckBox
    Private _secondGroupCheckF As System.Windows.Forms.CheckBox
    Private _secondGroupCheckG As System.Windows.Forms.CheckBox
    Private _secondGroupCheckH As System.Windows.Forms.CheckBox
    Private _secondGroupCheckI As System.Windows.Forms.CheckBox
    Private _secondGroupCheckJ As System.Windows.Forms.CheckBox
    Private _secondGroupCheckK As System.Windows.Forms.CheckBox
    Private _secondGroupCheckL As System.Windows.Forms.CheckBox
    Private _thirdGroupBox As System.Windows.Forms.GroupBox
    Private _thirdGroupCheckA As System.Windows.Forms.CheckBox
    Private _thirdGroupCheckB As System.Windows.Forms.CheckBox
    Private _thirdGroupCheckC As System.Windows.Forms.CheckBox
    Private _thirdGroupCheckD As System.Windows.Forms.CheckBox
    Private _fourthGroupBox As System.Windows.Forms.GroupBox
    Private _fourthGroupCheckA As System.Windows.Forms.CheckBox
    Private _fourthGroupCheckB As System.Windows.Forms.CheckBox
    Private _fourthGroupCheckC As System.Windows.Forms.CheckBox
    Private _fifthGroupBox As System.Windows.Forms.GroupBox
    Private _fifthGroupCheckA As System.Windows.Forms.CheckBox
    Private _fifthGroupCheckB As System.Windows.Forms.CheckBox
    Private _fifthGroupCheckC As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The five text boxes and five labels share the letters A to E; nothing in the declarations
    ''' themselves ties a label to a text box.
    ''' </summary>
    Private _sixthGroupBox As System.Windows.Forms.GroupBox
    Private _sixthGroupTextA As System.Windows.Forms.TextBox
    Private _sixthGroupTextB As System.Windows.Forms.TextBox
    Private _sixthGroupTextC As System.Windows.Forms.TextBox
    Private _sixthGroupTextD As System.Windows.Forms.TextBox
    Private _sixthGroupTextE As System.Windows.Forms.TextBox
    Private _sixthGroupLabelA As System.Windows.Forms.Label
    Private _sixthGroupLabelB As System.Windows.Forms.Label
    Private _sixthGroupLabelC As System.Windows.Forms.Label
    Private _sixthGroupLabelD As System.Windows.Forms.Label
    Private _sixthGroupLabelE As System.Windows.Forms.Label
    ''' <summary>
    ''' Five combo boxes and five labels share the letters A to E, alongside four buttons with no
    ''' matching labels.
    ''' </summary>
    Private _seventhGroupBox As System.Windows.Forms.GroupBox
    Private _seventhGroupComboA As System.Windows.Forms.ComboBox
    Private _seventhGroupComboB As System.Windows.Forms.ComboBox
    Private _seventhGroupComboC As System.Windows.Forms.ComboBox
    Private _seventhGroupComboD As System.Windows.Forms.ComboBox
    Private _seventhGroupComboE As System.Windows.Forms.ComboBox
    Private _seventhGroupButtonA As System.Windows.Forms.Button
    Private _seventhGroupButtonB As System.Windows.Forms.Button
    Private _seventhGroupButtonC As System.Windows.Forms.Button
    Private _seventhGroupButtonD As System.Windows.Forms.Button
    Private _seventhGroupLabelA As System.Windows.Forms.Label
    Private _seventhGroupLabelB As System.Windows.Forms.Label
    Private _seventhGroupLabelC As System.Windows.Forms.Label
    Private _seventhGroupLabelD As System.Windows.Forms.Label
    Private _seventhGroupLabelE As System.Windows.Forms.Label
    Private _eighthGroupBox As System.Windows.Forms.GroupBox
    Private _eighthGroupCheckA As System.Windows.Forms.CheckBox
    Private _eighthGroupCheckB As System.Windows.Forms.CheckBox
    Private _ninthGroupBox As System.Windows.Forms.GroupBox
    Private _ninthGroupTextA As System.Windows.Forms.TextBox
    Private _ninthGroupTextB As System.Windows.Forms.TextBox
    Private _ninthGroupTextC As System.Windows.Forms.TextBox
    Private _ninthGroupLabelA As System.Windows.Forms.Label
    Private _ninthGroupLabelB As System.Windows.Forms.Label
    Private _ninthGroupLabelC As System.Windows.Forms.Label
    ''' <summary>
    ''' WinForms clears one radio button when the other is checked only if both sit in the same
    ''' container.
    ''' </summary>
    Private _tenthGroupBox As System.Windows.Forms.GroupBox
    Private _tenthGroupRadioA As System.Windows.Forms.RadioButton
    Private _tenthGroupRadioB As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Declarations here are interleaved across nine labels, three text boxes, six combo boxes and
    ''' three buttons, so a letter does not show where a control falls in declaration order.
    ''' </summary>
    Private _eleventhGroupBox As System.Windows.Forms.GroupBox
    Private _eleventhGroupLabelA As System.Windows.Forms.Label
    Private _eleventhGroupTextA As System.Windows.Forms.TextBox
    Private _eleventhGroupLabelB As System.Windows.Forms.Label
    Private _eleventhGroupComboA As System.Windows.Forms.ComboBox
    Private _eleventhGroupLabelC As System.Windows.Forms.Label
    Private _eleventhGroupTextB As System.Windows.Forms.TextBox
    Private _eleventhGroupLabelD As System.Windows.Forms.Label
    Private _eleventhGroupLabelE As System.Windows.Forms.Label
    Private _eleventhGroupComboB As System.Windows.Forms.ComboBox
    Private _eleventhGroupComboC As System.Windows.Forms.ComboBox
    Private _eleventhGroupTextC As System.Windows.Forms.TextBox
    Private _eleventhGroupButtonA As System.Windows.Forms.Button
    Private _eleventhGroupButtonB As System.Windows.Forms.Button
    Private _eleventhGroupComboD As System.Windows.Forms.ComboBox
    Private _eleventhGroupComboE As System.Windows.Forms.ComboBox
    Private _eleventhGroupComboF As System.Windows.Forms.ComboBox
    Private _eleventhGroupButtonC As System.Windows.Forms.Button
    Private _eleventhGroupLabelF As System.Windows.Forms.Label
    Private _eleventhGroupLabelG As System.Windows.Forms.Label
    Private _eleventhGroupLabelH As System.Windows.Forms.Label
    Private _eleventhGroupLabelI As System.Windows.Forms.Label

    ''' <summary>
    ''' Field initializers create these three ADODB objects before the constructor body runs.
    ''' Nothing shown here opens the connection or links the command and recordset to it.
    ''' </summary>
    Private _connection As ADODB.Connection = New ADODB.Connection
    Private _command As ADODB.Command = New ADODB.Command
    Private _recordset As ADODB.Recordset = New ADODB.Recordset
    ''' <summary>
    ''' Both flags start False, the Boolean default, until other code sets them.
    ''' </summary>
    Private _isReady As Boolean
    Private _isDirty As Boolean
    ''' <summary>
    ''' These nine private strings start as Nothing until assigned.
    ''' </summary>
    Private _firstText As String
    Private _secondText As String
    Private _thirdText As String
    Private _fourthText As String
    Private _fifthText As String
    Private _sixthText As String
    Private _seventhText As String
    Private _eighthText As String
    Private _ninthText As String
    ''' <summary>
    ''' Public fields can be read and written by any caller with no locking, unlike the control
    ''' setters below.
    ''' </summary>
    Public FirstValue As String
    Public SecondValue As String
    Public IsFirstFlag As Boolean
    Public ThirdValue As String
    Public FourthValue As String
    Public IsSecondFlag As Boolean
    Public FifthValue As String
    Public SixthValue As String
    Public SeventhValue As String
    Public EighthValue As String
    Public NinthValue As String

    ''' <summary>
    ''' A Declare statement without a charset modifier marshals its String arguments as ANSI, which
    ''' matches the A entry point. The window handle is passed as a 32-bit Integer.
    ''' </summary>
    Private Declare Function ShellExecuteA Lib "shell32.dll" (ByVal hWnd As Integer, ByVal lpszOp As String, ByVal lpszFile As String, ByVal lpszParams As String, ByVal lpszDir As String, ByVal FsShowCmd As Integer) As Integer

    ''' <summary>
    ''' InitializeComponent runs before the constructor returns, so no caller can reach the
    ''' accessors before it has run.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' True means the call came from Dispose(). False means it came from the finalizer, where
        ' other managed objects must not be touched.
        If disposing Then
            ' The container can still be Nothing if no component was ever registered in it, so the
            ' check prevents a NullReferenceException.
            If Not (_components Is Nothing) Then
                _components.Dispose()
            End If
        End If
        ' The base form's cleanup runs in both the explicit and finalizer cases.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' The getter takes no lock, so a reader is never blocked by a setter running at the same time.
    ''' </summary>
    Public Function GetMainCheckBox() As System.Windows.Forms.CheckBox
        Return _mainCheckBox
    End Function

    ''' <summary>
    ''' Synchronized on an instance method locks on Me for the whole call. Setters on the same form
    ''' therefore run one at a time, and they also contend with any outside SyncLock on this form.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)> _
    Public Sub SetMainCheckBox(ByVal value As System.Windows.Forms.CheckBox)
        ' Only the reference is swapped. The passed control is not added to the form's Controls,
        ' and the old one is not disposed. Passing Nothing makes later getter calls return
        ' Nothing.
        _mainCheckBox = value
    End Sub

    Public Function GetMainTextBox() As System.Windows.Forms.TextBox
        Return _mainTextBox
    End Function

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)> _
    Public Sub SetMainTextBox(ByVal value As System.Windows.Forms.TextBox)
        ' Like the other setters, this replaces only the field that GetMainTextBox returns.
        ' Anything already wired to the old text box keeps pointing at it.
        _mainTextBox = value
    End Sub

    Public Function GetMainLabel() As System.Windows.Forms.Label
        Return _mainLabel
    End Function

    ''' <summary>
    ''' This setter shares the instance lock with every other setter here, so assigning a label
    ''' waits behind a text box or check box assignment already in progress.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)> _
    Public Sub SetMainLabel(ByVal value As System.Windows.Forms.Label)
        _mainLabel = value
    End Sub

    Public Function GetSecondLabel() As System.Windows.Forms.Label
        Return _secondLabel
    End Function

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)> _
    Public Sub SetSecondLabel(ByVal value As System.Windows.Forms.Label)
        _secondLabel = value
    End Sub

    Public Function GetThirdLabel() As System.Windows.Forms.Label
        Return _thirdLabel
    End Function

    ''' <summary>
    ''' Same lock-on-Me behaviour as the setters above. Code that holds SyncLock on this form will
    ''' block this call until it releases.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)> _
    Public Sub SetThirdLabel(ByVal value As System.Windows.Forms.Label)
        _thirdLabel = value
    End Sub

    Public Function GetFourthLabel() As System.Windows.Forms.Label
        Return _fourthLabel
    End Function

    ''' <summary>
    ''' The last accessor pair follows the same rule as the rest: the setter locks and only replaces
    ''' the field, and GetFourthLabel reads it without the lock.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)> _
    Public Sub SetFourthLabel(ByVal value As System.Windows.Forms.Label)
        _fourthLabel = value
    End Sub
End Class
