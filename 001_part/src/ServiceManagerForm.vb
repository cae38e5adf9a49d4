' Declares and lays out a fixed-size, non-maximizable settings window. The constructor runs
' InitializeComponent, which creates every control, suspends layout on the panel, the eleven group
' boxes and the form, sets positions and text, parents each control, and then resumes layout. The
' window holds a bottom action panel, a column of checkbox groups, alarm text boxes, combo boxes
' with EDIT buttons, database credential fields and a three-option radio group. The class also
' declares native service-control, shell and string-copy entry points, ADODB objects created with
' the form, and public result fields that are plain storage.
Imports System.Data.SqlClient
Imports System.Management
Imports Microsoft.Win32
Imports System.DirectoryServices
Imports System.Math
Imports System.Net.Sockets

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend NotInheritable Class ServiceManagerForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are disposed only when called from Dispose(); on the finalizer path
        ' they may already be collected, so they are left alone.
        If disposing Then
            ' The container is created first in InitializeComponent, but if construction failed
            ' before that line it is still Nothing, so this check avoids a null call during
            ' cleanup.
            If Not (_components Is Nothing) Then
                ' Disposing the container also disposes every component registered with it, which
                ' includes HelpTip.
                _components.Dispose()
            End If
        End If
        ' The base form releases its window handle and controls here, on both the dispose and the
        ' finalizer path.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Created with _components as its container, so it is released through Dispose rather than on
    ''' its own.
    ''' </summary>
    Public HelpTip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The class is Friend, so Public members are still reachable only from inside this assembly.
    ''' </summary>
    Public WithEvents _textBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The four labels and _textBox1 are 17 pixels wide, placed along y = 12 at x 1070 to 1214, and
    ''' created with Visible = False, so nothing shows until code sets Visible to True.
    ''' </summary>
    Public WithEvents _label1 As System.Windows.Forms.Label
    Public WithEvents _label2 As System.Windows.Forms.Label
    Public WithEvents _label3 As System.Windows.Forms.Label
    Public WithEvents _label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Docked to the bottom, so its Location is recomputed from the form: 661 client height minus
    ''' 69 panel height gives the y of 592 stored here.
    ''' </summary>
    Friend WithEvents _panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The three action buttons are 150 wide with 6-pixel gaps: SETUP at x 10, SIMPAN at 10 + 150 +
    ''' 6 = 166, BATAL at 166 + 150 + 6 = 322.
    ''' </summary>
    Friend WithEvents _button1 As System.Windows.Forms.Button
    Friend WithEvents _button2 As System.Windows.Forms.Button
    Friend WithEvents _button3 As System.Windows.Forms.Button
    Friend WithEvents _checkBox1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The checkbox groups form one column at x 446, stacked by y: groupBox2 at 40, groupBox1 at
    ''' 186, groupBox5 at 296, groupBox4 at 372 and groupBox3 at 447, so their field numbers do not
    ''' follow screen order.
    ''' </summary>
    Friend WithEvents _groupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents _checkBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Inside groupBox2 the checkboxes sit on a grid of x 16, 112, 208, 304 and y 32, 63, 96.
    ''' _checkBox13 and _checkBox18 share the text LAMPU, so code must tell them apart by field, not
    ''' by caption.
    ''' </summary>
    Friend WithEvents _checkBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents _checkBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents _checkBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents _checkBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox6 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Text boxes and labels in groupBox6 pair by y position, not by number: _textBox2 at y 43 sits
    ''' beside the BOTTOM label, and _textBox6 at y 175 beside TOP. TabIndex falls from 10 to 6
    ''' going down, so Tab starts at the bottom box and moves up.
    ''' </summary>
    Friend WithEvents _textBox2 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox3 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox4 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox5 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox6 As System.Windows.Forms.TextBox
    Friend WithEvents _label5 As System.Windows.Forms.Label
    Friend WithEvents _label6 As System.Windows.Forms.Label
    Friend WithEvents _label7 As System.Windows.Forms.Label
    Friend WithEvents _label8 As System.Windows.Forms.Label
    Friend WithEvents _label9 As System.Windows.Forms.Label
    Friend WithEvents _groupBox7 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Screen order top to bottom is _comboBox4, 2, 5, 3, 1, at y 32, 65, 98, 131, 164. Each sits
    ''' beside the label at about the same y, for example _comboBox4 beside BOTTOM.
    ''' </summary>
    Friend WithEvents _comboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents _comboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents _comboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents _comboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents _comboBox5 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' EDIT buttons are matched to rows by y only: _button4 at 27 and _button5 at 61 are beside the
    ''' first two combo boxes, and _button6 at 126 and _button7 at 159 are beside the last two.
    ''' </summary>
    Friend WithEvents _button4 As System.Windows.Forms.Button
    Friend WithEvents _button5 As System.Windows.Forms.Button
    Friend WithEvents _button6 As System.Windows.Forms.Button
    Friend WithEvents _button7 As System.Windows.Forms.Button
    Friend WithEvents _label10 As System.Windows.Forms.Label
    Friend WithEvents _label11 As System.Windows.Forms.Label
    Friend WithEvents _label12 As System.Windows.Forms.Label
    Friend WithEvents _label13 As System.Windows.Forms.Label
    Friend WithEvents _label14 As System.Windows.Forms.Label
    Friend WithEvents _groupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Both checkboxes carry the same caption, so only the field name or position (x 16 or x 142)
    ''' separates them.
    ''' </summary>
    Friend WithEvents _checkBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox9 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' In groupBox9, _textBox9 at y 27 is the top row beside USER NAME, then _textBox7 at y 56 and
    ''' _textBox8 at y 85.
    ''' </summary>
    Friend WithEvents _textBox7 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox8 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox9 As System.Windows.Forms.TextBox
    Friend WithEvents _label15 As System.Windows.Forms.Label
    Friend WithEvents _label16 As System.Windows.Forms.Label
    Friend WithEvents _label17 As System.Windows.Forms.Label
    Friend WithEvents _groupBox10 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The three radio buttons share groupBox10 as parent, so checking one clears the others. None
    ''' is set Checked here, so the group starts with no selection.
    ''' </summary>
    Friend WithEvents _radioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents _groupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents _label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' Rows in groupBox11 run by y: file and name combo boxes with EDIT buttons at 29 and 62, then
    ''' text and combo rows from 95 to 263, and a final combo with EDIT at 296.
    ''' </summary>
    Friend WithEvents _textBox10 As System.Windows.Forms.TextBox
    Friend WithEvents _label19 As System.Windows.Forms.Label
    Friend WithEvents _comboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents _label20 As System.Windows.Forms.Label
    Friend WithEvents _textBox11 As System.Windows.Forms.TextBox
    Friend WithEvents _label21 As System.Windows.Forms.Label
    Friend WithEvents _label22 As System.Windows.Forms.Label
    Friend WithEvents _comboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents _comboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents _textBox12 As System.Windows.Forms.TextBox
    Friend WithEvents _button8 As System.Windows.Forms.Button
    Friend WithEvents _button9 As System.Windows.Forms.Button
    Friend WithEvents _comboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents _comboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents _comboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents _button10 As System.Windows.Forms.Button
    Friend WithEvents _label23 As System.Windows.Forms.Label
    Friend WithEvents _label24 As System.Windows.Forms.Label
    Friend WithEvents _label25 As System.Windows.Forms.Label
    Friend WithEvents _label26 As System.Windows.Forms.Label

    ''' <summary>
    ''' Win32 ShellExecute returns a value above 32 on success and an error code of 32 or below on
    ''' failure. The handle is passed as a 32-bit Integer here.
    ''' </summary>
    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    ''' <summary>
    ''' CloseServiceHandle is the only release for handles from OpenSCManager and OpenService; each
    ''' opened handle needs one matching call, including on early exits.
    ''' </summary>
    Private Declare Function CloseServiceHandle Lib "advapi32.dll" Alias "CloseServiceHandle" (ByVal hSCObject As Integer) As Integer
    ''' <summary>
    ''' The status record is filled in place through ByRef; its contents are only meaningful when
    ''' the call returns nonzero.
    ''' </summary>
    Private Declare Function QueryServiceStatus Lib "advapi32.dll" Alias "QueryServiceStatus" (ByVal hService As Integer, ByRef lpServiceStatus As ServiceStatus) As Integer
    ''' <summary>
    ''' The service handle depends on the manager handle it was opened from, so close it before
    ''' closing the manager.
    ''' </summary>
    Private Declare Function OpenService Lib "advapi32.dll" Alias "OpenServiceA" (ByVal hSCManager As Integer, ByVal lpServiceName As String, ByVal dwDesiredAccess As Integer) As Integer
    ''' <summary>
    ''' Declare without a charset modifier marshals strings as ANSI, which matches these "A" entry
    ''' points. A return of 0 means the open failed and there is no handle to close.
    ''' </summary>
    Private Declare Function OpenSCManager Lib "advapi32.dll" Alias "OpenSCManagerA" (ByVal lpMachineName As String, ByVal lpDatabaseName As String, ByVal dwDesiredAccess As Integer) As Integer
    ''' <summary>
    ''' Passing the first byte of an array ByRef lets the API fill the whole buffer. With a buffer
    ''' that is too small the call fails and pcbBytesNeeded reports the size required, so the buffer
    ''' can be sized from a first call.
    ''' </summary>
    Private Declare Function QueryServiceConfig Lib "advapi32.dll" Alias "QueryServiceConfigA" (ByVal hService As Integer, ByRef lpServiceConfig As Byte, ByVal cbBufSize As Integer, ByRef pcbBytesNeeded As Integer) As Integer
    ''' <summary>
    ''' The source is taken as a raw address, so text held only as a pointer inside a native buffer
    ''' can be copied out. No length is checked, so the destination String must already be long
    ''' enough.
    ''' </summary>
    Private Declare Function lstrcpy Lib "kernel32" Alias "lstrcpyA" (ByVal lpString1 As String, ByVal lpString2 As Integer) As Integer

    ''' <summary>
    ''' These objects are created when the form is constructed, and the one connection, command and
    ''' recordset are shared by everything on this form.
    ''' </summary>
    Dim _dbConnection As New ADODB.Connection
    Dim _dbCommand As New ADODB.Command
    Dim _dbRecordset As New ADODB.Recordset
    ''' <summary>
    ''' In VB.NET the As clause applies to every name in the list, so both flags are Boolean.
    ''' </summary>
    Dim _flag1, _flag2 As Boolean
    ''' <summary>
    ''' All nine names here are String, for the same reason.
    ''' </summary>
    Dim _textValue1, _textValue2, _textValue3, _textValue4, _textValue5, _textValue6, _textValue7, _textValue8, _textValue9 As String
    ''' <summary>
    ''' These are plain fields with no change notification; a caller must read them after the form
    ''' has set them.
    ''' </summary>
    Public StringValue1 As String
    Public StringValue2 As String
    ''' <summary>
    ''' Until assigned, these String fields are Nothing and the Boolean fields are False, so a
    ''' reader cannot tell an unset flag from an explicit False.
    ''' </summary>
    Public BoolValue1 As Boolean
    Public StringValue3 As String
    Public StringValue4 As String
    Public BoolValue2 As Boolean
    Public StringValue5 As String
    Public StringValue6 As String
    Public StringValue7 As String
    Public StringValue8 As String
    Public StringValue9 As String

    ''' <summary>
    ''' Every WithEvents control field stays Nothing until InitializeComponent runs, so no control
    ''' may be touched before this call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Me.HelpTip = New System.Windows.Forms.ToolTip(Me._components)
        Me._textBox1 = New System.Windows.Forms.TextBox
        Me._label1 = New System.Windows.Forms.Label
        Me._label2 = New System.Windows.Forms.Label
        Me._label3 = New System.Windows.Forms.Label
        Me._label4 = New System.Windows.Forms.Label
        Me._panel1 = New System.Windows.Forms.Panel
        Me._button1 = New System.Windows.Forms.Button
        Me._button2 = New System.Windows.Forms.Button
        Me._button3 = New System.Windows.Forms.Button
        Me._checkBox1 = New System.Windows.Forms.CheckBox
        Me._groupBox1 = New System.Windows.Forms.GroupBox
        Me._checkBox2 = New System.Windows.Forms.CheckBox
        Me._checkBox3 = New System.Windows.Forms.CheckBox
        Me._checkBox4 = New System.Windows.Forms.CheckBox
        Me._checkBox5 = New System.Windows.Forms.CheckBox
        Me._checkBox6 = New System.Windows.Forms.CheckBox
        Me._checkBox7 = New System.Windows.Forms.CheckBox
        Me._checkBox8 = New System.Windows.Forms.CheckBox
        Me._groupBox2 = New System.Windows.Forms.GroupBox
        Me._checkBox9 = New System.Windows.Forms.CheckBox
        Me._checkBox10 = New System.Windows.Forms.CheckBox
        Me._checkBox11 = New System.Windows.Forms.CheckBox
        Me._checkBox12 = New System.Windows.Forms.CheckBox
        Me._checkBox13 = New System.Windows.Forms.CheckBox
        Me._checkBox14 = New System.Windows.Forms.CheckBox
        Me._checkBox15 = New System.Windows.Forms.CheckBox
        Me._checkBox16 = New System.Windows.Forms.CheckBox
        Me._checkBox17 = New System.Windows.Forms.CheckBox
        Me._checkBox18 = New System.Windows.Forms.CheckBox
        Me._checkBox19 = New System.Windows.Forms.CheckBox
        Me._checkBox20 = New System.Windows.Forms.CheckBox
        Me._groupBox3 = New System.Windows.Forms.GroupBox
        Me._checkBox21 = New System.Windows.Forms.CheckBox
        Me._checkBox22 = New System.Windows.Forms.CheckBox
        Me._checkBox23 = New System.Windows.Forms.CheckBox
        Me._checkBox24 = New System.Windows.Forms.CheckBox
        Me._groupBox4 = New System.Windows.Forms.GroupBox
        Me._checkBox25 = New System.Windows.Forms.CheckBox
        Me._checkBox26 = New System.Windows.Forms.CheckBox
        Me._checkBox27 = New System.Windows.Forms.CheckBox
        Me._groupBox5 = New System.Windows.Forms.GroupBox
        Me._checkBox28 = New System.Windows.Forms.CheckBox
        Me._checkBox29 = New System.Windows.Forms.CheckBox
        Me._checkBox30 = New System.Windows.Forms.CheckBox
        Me._groupBox6 = New System.Windows.Forms.GroupBox
        Me._textBox2 = New System.Windows.Forms.TextBox
        Me._textBox3 = New System.Windows.Forms.TextBox
        Me._textBox4 = New System.Windows.Forms.TextBox
        Me._textBox5 = New System.Windows.Forms.TextBox
        Me._textBox6 = New System.Windows.Forms.TextBox
        Me._label5 = New System.Windows.Forms.Label
        Me._label6 = New System.Windows.Forms.Label
        Me._label7 = New System.Windows.Forms.Label
        Me._label8 = New System.Windows.Forms.Label
        Me._label9 = New System.Windows.Forms.Label
        Me._groupBox7 = New System.Windows.Forms.GroupBox
        Me._comboBox1 = New System.Windows.Forms.ComboBox
        Me._comboBox2 = New System.Windows.Forms.ComboBox
        Me._comboBox3 = New System.Windows.Forms.ComboBox
        Me._comboBox4 = New System.Windows.Forms.ComboBox
        Me._comboBox5 = New System.Windows.Forms.ComboBox
        Me._button4 = New System.Windows.Forms.Button
        Me._button5 = New System.Windows.Forms.Button
        Me._button6 = New System.Windows.Forms.Button
        Me._button7 = New System.Windows.Forms.Button
        Me._label10 = New System.Windows.Forms.Label
        Me._label11 = New System.Windows.Forms.Label
        Me._label12 = New System.Windows.Forms.Label
        Me._label13 = New System.Windows.Forms.Label
        Me._label14 = New System.Windows.Forms.Label
        Me._groupBox8 = New System.Windows.Forms.GroupBox
        Me._checkBox31 = New System.Windows.Forms.CheckBox
        Me._checkBox32 = New System.Windows.Forms.CheckBox
        Me._groupBox9 = New System.Windows.Forms.GroupBox
        Me._textBox7 = New System.Windows.Forms.TextBox
        Me._textBox8 = New System.Windows.Forms.TextBox
        Me._textBox9 = New System.Windows.Forms.TextBox
        Me._label15 = New System.Windows.Forms.Label
        Me._label16 = New System.Windows.Forms.Label
        Me._label17 = New System.Windows.Forms.Label
        Me._groupBox10 = New System.Windows.Forms.GroupBox
        Me._radioButton1 = New System.Windows.Forms.RadioButton
        Me._radioButton2 = New System.Windows.Forms.RadioButton
        Me._radioButton3 = New System.Windows.Forms.RadioButton
        Me._groupBox11 = New System.Windows.Forms.GroupBox
        Me._label18 = New System.Windows.Forms.Label
        Me._textBox10 = New System.Windows.Forms.TextBox
        Me._label19 = New System.Windows.Forms.Label
        Me._comboBox6 = New System.Windows.Forms.ComboBox
        Me._label20 = New System.Windows.Forms.Label
        Me._textBox11 = New System.Windows.Forms.TextBox
        Me._label21 = New System.Windows.Forms.Label
        Me._label22 = New System.Windows.Forms.Label
        Me._comboBox7 = New System.Windows.Forms.ComboBox
        Me._comboBox8 = New System.Windows.Forms.ComboBox
        Me._textBox12 = New System.Windows.Forms.TextBox
        Me._button8 = New System.Windows.Forms.Button
        Me._button9 = New System.Windows.Forms.Button
        Me._comboBox9 = New System.Windows.Forms.ComboBox
        Me._comboBox10 = New System.Windows.Forms.ComboBox
        Me._comboBox11 = New System.Windows.Forms.ComboBox
        Me._button10 = New System.Windows.Forms.Button
        Me._label23 = New System.Windows.Forms.Label
        Me._label24 = New System.Windows.Forms.Label
        Me._label25 = New System.Windows.Forms.Label
        Me._label26 = New System.Windows.Forms.Label
        Me._panel1.SuspendLayout()
        Me._groupBox1.SuspendLayout()
        Me._groupBox2.SuspendLayout()
        Me._groupBox3.SuspendLayout()
        Me._groupBox4.SuspendLayout()
        Me._groupBox5.SuspendLayout()
        Me._groupBox6.SuspendLayout()
        Me._groupBox7.SuspendLayout()
        Me._groupBox8.SuspendLayout()
        Me._groupBox9.SuspendLayout()
        Me._groupBox10.SuspendLayout()
        Me._groupBox11.SuspendLayout()
        Me.SuspendLayout()
        '
        '_textBox1
        '
        Me._textBox1.Location = New System.Drawing.Point(1070, 12)
        Me._textBox1.Name = "_textBox1"
        Me._textBox1.Size = New System.Drawing.Size(17, 20)
        Me._textBox1.TabIndex = 0
        Me._textBox1.Visible = False
        '
        '_label1
        '
        Me._label1.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label1.Location = New System.Drawing.Point(1102, 12)
        Me._label1.Name = "_label1"
        Me._label1.Size = New System.Drawing.Size(17, 17)
        Me._label1.TabIndex = 4
        Me._label1.Visible = False
        '
        '_label2
        '
        Me._label2.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label2.Location = New System.Drawing.Point(1214, 12)
        Me._label2.Name = "_label2"
        Me._label2.Size = New System.Drawing.Size(17, 17)
        Me._label2.TabIndex = 3
        Me._label2.Visible = False
        '
        '_label3
        '
        Me._label3.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label3.Location = New System.Drawing.Point(1142, 12)
        Me._label3.Name = "_label3"
        Me._label3.Size = New System.Drawing.Size(17, 17)
        Me._label3.TabIndex = 2
        Me._label3.Visible = False
        '
        '_label4
        '
        Me._label4.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label4.Location = New System.Drawing.Point(1182, 12)
        Me._label4.Name = "_label4"
        Me._label4.Size = New System.Drawing.Size(17, 17)
        Me._label4.TabIndex = 1
        Me._label4.Visible = False
        '
        '_panel1
        '
        Me._panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._panel1.Controls.Add(Me._button1)
        Me._panel1.Controls.Add(Me._button2)
        Me._panel1.Controls.Add(Me._button3)
        Me._panel1.Controls.Add(Me._checkBox1)
        Me._panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me._panel1.Location = New System.Drawing.Point(0, 592)
        Me._panel1.Name = "_panel1"
        Me._panel1.Size = New System.Drawing.Size(1234, 69)
        Me._panel1.TabIndex = 92
        '
        '_button1
        '
        Me._button1.FlatAppearance.BorderSize = 0
        Me._button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._button1.Font = New System.Drawing.Font("Trebuchet MS", 11.25!)
        Me._button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._button1.Image = Resources2.GetBitmap39()
        Me._button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._button1.Location = New System.Drawing.Point(322, 10)
        Me._button1.Name = "_button1"
        Me._button1.Size = New System.Drawing.Size(150, 46)
        Me._button1.TabIndex = 123
        Me._button1.Text = "BATAL"
        Me._button1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        '_button2
        '
        Me._button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._button2.FlatAppearance.BorderSize = 0
        Me._button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._button2.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._button2.Image = Resources2.GetBitmap43()
        Me._button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._button2.Location = New System.Drawing.Point(10, 10)
        Me._button2.Name = "_button2"
        Me._button2.Size = New System.Drawing.Size(150, 46)
        Me._button2.TabIndex = 68
        Me._button2.Text = "SETUP"
        '
        '_button3
        '
        Me._button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._button3.FlatAppearance.BorderSize = 0
        Me._button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._button3.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._button3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._button3.Location = New System.Drawing.Point(166, 10)
        Me._button3.Name = "_button3"
        Me._button3.Size = New System.Drawing.Size(150, 46)
        Me._button3.TabIndex = 67
        Me._button3.Text = "SIMPAN"
        '
        '_checkBox1
        '
        Me._checkBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._checkBox1.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._checkBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._checkBox1.Location = New System.Drawing.Point(716, 25)
        Me._checkBox1.Name = "_checkBox1"
        Me._checkBox1.Size = New System.Drawing.Size(145, 29)
        Me._checkBox1.TabIndex = 65
        Me._checkBox1.Text = "Program Komunikasi"
        '
        '_groupBox1
        '
        Me._groupBox1.Controls.Add(Me._checkBox2)
        Me._groupBox1.Controls.Add(Me._checkBox3)
        Me._groupBox1.Controls.Add(Me._checkBox4)
        Me._groupBox1.Controls.Add(Me._checkBox5)
        Me._groupBox1.Controls.Add(Me._checkBox6)
        Me._groupBox1.Controls.Add(Me._checkBox7)
        Me._groupBox1.Controls.Add(Me._checkBox8)
        Me._groupBox1.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me._groupBox1.Location = New System.Drawing.Point(446, 186)
        Me._groupBox1.Name = "_groupBox1"
        Me._groupBox1.Size = New System.Drawing.Size(400, 104)
        Me._groupBox1.TabIndex = 134
        Me._groupBox1.Text = "Grafik Short"
        '
        '_checkBox2
        '
        Me._checkBox2.Location = New System.Drawing.Point(16, 32)
        Me._checkBox2.Name = "_checkBox2"
        Me._checkBox2.Size = New System.Drawing.Size(90, 27)
        Me._checkBox2.TabIndex = 51
        Me._checkBox2.Text = "IC SUM"
        '
        '_checkBox3
        '
        Me._checkBox3.Location = New System.Drawing.Point(208, 30)
        Me._checkBox3.Name = "_checkBox3"
        Me._checkBox3.Size = New System.Drawing.Size(89, 23)
        Me._checkBox3.TabIndex = 50
        Me._checkBox3.Text = "PREC"
        '
        '_checkBox4
        '
        Me._checkBox4.Location = New System.Drawing.Point(112, 32)
        Me._checkBox4.Name = "_checkBox4"
        Me._checkBox4.Size = New System.Drawing.Size(73, 23)
        Me._checkBox4.TabIndex = 49
        Me._checkBox4.Text = "TEMPERATUR"
        '
        '_checkBox5
        '
        Me._checkBox5.Location = New System.Drawing.Point(16, 63)
        Me._checkBox5.Name = "_checkBox5"
        Me._checkBox5.Size = New System.Drawing.Size(89, 23)
        Me._checkBox5.TabIndex = 48
        Me._checkBox5.Text = "MOISTURE"
        '
        '_checkBox6
        '
        Me._checkBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._checkBox6.Location = New System.Drawing.Point(304, 29)
        Me._checkBox6.Name = "_checkBox6"
        Me._checkBox6.Size = New System.Drawing.Size(73, 23)
        Me._checkBox6.TabIndex = 47
        Me._checkBox6.Text = "KETERANGAN"
        '
        '_checkBox7
        '
        Me._checkBox7.Location = New System.Drawing.Point(208, 63)
        Me._checkBox7.Name = "_checkBox7"
        Me._checkBox7.Size = New System.Drawing.Size(65, 23)
        Me._checkBox7.TabIndex = 46
        Me._checkBox7.Text = "IC NI"
        '
        '_checkBox8
        '
        Me._checkBox8.Location = New System.Drawing.Point(112, 63)
        Me._checkBox8.Name = "_checkBox8"
        Me._checkBox8.Size = New System.Drawing.Size(81, 23)
        Me._checkBox8.TabIndex = 45
        Me._checkBox8.Text = "Hari"
        '
        '_groupBox2
        '
        Me._groupBox2.Controls.Add(Me._checkBox9)
        Me._groupBox2.Controls.Add(Me._checkBox10)
        Me._groupBox2.Controls.Add(Me._checkBox11)
        Me._groupBox2.Controls.Add(Me._checkBox12)
        Me._groupBox2.Controls.Add(Me._checkBox13)
        Me._groupBox2.Controls.Add(Me._checkBox14)
        Me._groupBox2.Controls.Add(Me._checkBox15)
        Me._groupBox2.Controls.Add(Me._checkBox16)
        Me._groupBox2.Controls.Add(Me._checkBox17)
        Me._groupBox2.Controls.Add(Me._checkBox18)
        Me._groupBox2.Controls.Add(Me._checkBox19)
        Me._groupBox2.Controls.Add(Me._checkBox20)
        Me._groupBox2.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me._groupBox2.Location = New System.Drawing.Point(446, 40)
        Me._groupBox2.Name = "_groupBox2"
        Me._groupBox2.Size = New System.Drawing.Size(400, 138)
        Me._groupBox2.TabIndex = 133
        Me._groupBox2.Text = "CHECKBOX LOKASI"
        '
        '_checkBox9
        '
        Me._checkBox9.FlatAppearance.BorderSize = 0
        Me._checkBox9.Location = New System.Drawing.Point(304, 32)
        Me._checkBox9.Name = "_checkBox9"
        Me._checkBox9.Size = New System.Drawing.Size(90, 27)
        Me._checkBox9.TabIndex = 35
        Me._checkBox9.Text = "JENIS LIMBAH"
        '
        '_checkBox10
        '
        Me._checkBox10.FlatAppearance.BorderSize = 0
        Me._checkBox10.Location = New System.Drawing.Point(16, 63)
        Me._checkBox10.Name = "_checkBox10"
        Me._checkBox10.Size = New System.Drawing.Size(90, 27)
        Me._checkBox10.TabIndex = 43
        Me._checkBox10.Text = "BUKA TUTUP"
        '
        '_checkBox11
        '
        Me._checkBox11.FlatAppearance.BorderSize = 0
        Me._checkBox11.Location = New System.Drawing.Point(112, 96)
        Me._checkBox11.Name = "_checkBox11"
        Me._checkBox11.Size = New System.Drawing.Size(90, 27)
        Me._checkBox11.TabIndex = 42
        Me._checkBox11.Text = "MISTING"
        '
        '_checkBox12
        '
        Me._checkBox12.FlatAppearance.BorderSize = 0
        Me._checkBox12.Location = New System.Drawing.Point(112, 63)
        Me._checkBox12.Name = "_checkBox12"
        Me._checkBox12.Size = New System.Drawing.Size(90, 27)
        Me._checkBox12.TabIndex = 41
        Me._checkBox12.Text = "SUARA"
        '
        '_checkBox13
        '
        Me._checkBox13.FlatAppearance.BorderSize = 0
        Me._checkBox13.Location = New System.Drawing.Point(112, 32)
        Me._checkBox13.Name = "_checkBox13"
        Me._checkBox13.Size = New System.Drawing.Size(90, 27)
        Me._checkBox13.TabIndex = 40
        Me._checkBox13.Text = "LAMPU"
        '
        '_checkBox14
        '
        Me._checkBox14.FlatAppearance.BorderSize = 0
        Me._checkBox14.Location = New System.Drawing.Point(208, 96)
        Me._checkBox14.Name = "_checkBox14"
        Me._checkBox14.Size = New System.Drawing.Size(90, 27)
        Me._checkBox14.TabIndex = 39
        Me._checkBox14.Text = "JENIS KIPAS"
        '
        '_checkBox15
        '
        Me._checkBox15.FlatAppearance.BorderSize = 0
        Me._checkBox15.Location = New System.Drawing.Point(16, 96)
        Me._checkBox15.Name = "_checkBox15"
        Me._checkBox15.Size = New System.Drawing.Size(90, 27)
        Me._checkBox15.TabIndex = 38
        Me._checkBox15.Text = "PEMANAS"
        '
        '_checkBox16
        '
        Me._checkBox16.FlatAppearance.BorderSize = 0
        Me._checkBox16.Location = New System.Drawing.Point(208, 32)
        Me._checkBox16.Name = "_checkBox16"
        Me._checkBox16.Size = New System.Drawing.Size(90, 27)
        Me._checkBox16.TabIndex = 37
        Me._checkBox16.Text = "CURTAIN"
        '
        '_checkBox17
        '
        Me._checkBox17.FlatAppearance.BorderSize = 0
        Me._checkBox17.Location = New System.Drawing.Point(208, 63)
        Me._checkBox17.Name = "_checkBox17"
        Me._checkBox17.Size = New System.Drawing.Size(90, 27)
        Me._checkBox17.TabIndex = 36
        Me._checkBox17.Text = StringTable.GetString(-1176794085)
        '
        '_checkBox18
        '
        Me._checkBox18.FlatAppearance.BorderSize = 0
        Me._checkBox18.Location = New System.Drawing.Point(16, 32)
        Me._checkBox18.Name = "_checkBox18"
        Me._checkBox18.Size = New System.Drawing.Size(90, 27)
        Me._checkBox18.TabIndex = 34
        Me._checkBox18.Text = "LAMPU"
        '
        '_checkBox19
        '
        Me._checkBox19.FlatAppearance.BorderSize = 0
        Me._checkBox19.Location = New System.Drawing.Point(304, 63)
        Me._checkBox19.Name = "_checkBox19"
        Me._checkBox19.Size = New System.Drawing.Size(90, 27)
        Me._checkBox19.TabIndex = 33
        Me._checkBox19.Text = StringTable.GetString(-1176793646)
        '
        '_checkBox20
        '
        Me._checkBox20.FlatAppearance.BorderSize = 0
        Me._checkBox20.Location = New System.Drawing.Point(304, 96)
        Me._checkBox20.Name = "_checkBox20"
        Me._checkBox20.Size = New System.Drawing.Size(90, 27)
        Me._checkBox20.TabIndex = 32
        Me._checkBox20.Text = "LIMBAH"
        '
        '_groupBox3
        '
        Me._groupBox3.Controls.Add(Me._checkBox21)
        Me._groupBox3.Controls.Add(Me._checkBox22)
        Me._groupBox3.Controls.Add(Me._checkBox23)
        Me._groupBox3.Controls.Add(Me._checkBox24)
        Me._groupBox3.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._groupBox3.Location = New System.Drawing.Point(446, 447)
        Me._groupBox3.Name = "_groupBox3"
        Me._groupBox3.Size = New System.Drawing.Size(400, 69)
        Me._groupBox3.TabIndex = 132
        Me._groupBox3.Text = "Grafik Update"
        '
        '_checkBox21
        '
        Me._checkBox21.Location = New System.Drawing.Point(16, 28)
        Me._checkBox21.Name = "_checkBox21"
        Me._checkBox21.Size = New System.Drawing.Size(97, 20)
        Me._checkBox21.TabIndex = 70
        Me._checkBox21.Text = "Minimum"
        '
        '_checkBox22
        '
        Me._checkBox22.Location = New System.Drawing.Point(116, 28)
        Me._checkBox22.Name = "_checkBox22"
        Me._checkBox22.Size = New System.Drawing.Size(89, 20)
        Me._checkBox22.TabIndex = 69
        Me._checkBox22.Text = "Maximum"
        '
        '_checkBox23
        '
        Me._checkBox23.Location = New System.Drawing.Point(208, 28)
        Me._checkBox23.Name = "_checkBox23"
        Me._checkBox23.Size = New System.Drawing.Size(89, 20)
        Me._checkBox23.TabIndex = 68
        Me._checkBox23.Text = "Rata-Rata"
        '
        '_checkBox24
        '
        Me._checkBox24.Location = New System.Drawing.Point(299, 28)
        Me._checkBox24.Name = "_checkBox24"
        Me._checkBox24.Size = New System.Drawing.Size(97, 20)
        Me._checkBox24.TabIndex = 67
        Me._checkBox24.Text = "Luwet"
        Me._checkBox24.Visible = False
        '
        '_groupBox4
        '
        Me._groupBox4.Controls.Add(Me._checkBox25)
        Me._groupBox4.Controls.Add(Me._checkBox26)
        Me._groupBox4.Controls.Add(Me._checkBox27)
        Me._groupBox4.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._groupBox4.Location = New System.Drawing.Point(446, 372)
        Me._groupBox4.Name = "_groupBox4"
        Me._groupBox4.Size = New System.Drawing.Size(400, 69)
        Me._groupBox4.TabIndex = 131
        Me._groupBox4.Text = "Send Program"
        '
        '_checkBox25
        '
        Me._checkBox25.Location = New System.Drawing.Point(16, 28)
        Me._checkBox25.Name = "_checkBox25"
        Me._checkBox25.Size = New System.Drawing.Size(89, 20)
        Me._checkBox25.TabIndex = 59
        Me._checkBox25.Text = "Milisecond"
        '
        '_checkBox26
        '
        Me._checkBox26.Location = New System.Drawing.Point(112, 28)
        Me._checkBox26.Name = "_checkBox26"
        Me._checkBox26.Size = New System.Drawing.Size(73, 20)
        Me._checkBox26.TabIndex = 58
        Me._checkBox26.Text = "Jam"
        '
        '_checkBox27
        '
        Me._checkBox27.Location = New System.Drawing.Point(192, 28)
        Me._checkBox27.Name = "_checkBox27"
        Me._checkBox27.Size = New System.Drawing.Size(89, 20)
        Me._checkBox27.TabIndex = 57
        Me._checkBox27.Text = "Sinyal"
        '
        '_groupBox5
        '
        Me._groupBox5.Controls.Add(Me._checkBox28)
        Me._groupBox5.Controls.Add(Me._checkBox29)
        Me._groupBox5.Controls.Add(Me._checkBox30)
        Me._groupBox5.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._groupBox5.Location = New System.Drawing.Point(446, 296)
        Me._groupBox5.Name = "_groupBox5"
        Me._groupBox5.Size = New System.Drawing.Size(400, 69)
        Me._groupBox5.TabIndex = 130
        Me._groupBox5.Text = "Grafik Long"
        '
        '_checkBox28
        '
        Me._checkBox28.Location = New System.Drawing.Point(16, 28)
        Me._checkBox28.Name = "_checkBox28"
        Me._checkBox28.Size = New System.Drawing.Size(89, 20)
        Me._checkBox28.TabIndex = 55
        Me._checkBox28.Text = "Hari"
        '
        '_checkBox29
        '
        Me._checkBox29.Location = New System.Drawing.Point(112, 28)
        Me._checkBox29.Name = "_checkBox29"
        Me._checkBox29.Size = New System.Drawing.Size(73, 20)
        Me._checkBox29.TabIndex = 54
        Me._checkBox29.Text = "Bulan"
        '
        '_checkBox30
        '
        Me._checkBox30.Location = New System.Drawing.Point(192, 28)
        Me._checkBox30.Name = "_checkBox30"
        Me._checkBox30.Size = New System.Drawing.Size(89, 20)
        Me._checkBox30.TabIndex = 53
        Me._checkBox30.Text = "Minggu"
        '
        '_groupBox6
        '
        Me._groupBox6.Controls.Add(Me._textBox2)
        Me._groupBox6.Controls.Add(Me._textBox3)
        Me._groupBox6.Controls.Add(Me._textBox4)
        Me._groupBox6.Controls.Add(Me._textBox5)
        Me._groupBox6.Controls.Add(Me._textBox6)
        Me._groupBox6.Controls.Add(Me._label5)
        Me._groupBox6.Controls.Add(Me._label6)
        Me._groupBox6.Controls.Add(Me._label7)
        Me._groupBox6.Controls.Add(Me._label8)
        Me._groupBox6.Controls.Add(Me._label9)
        Me._groupBox6.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me._groupBox6.Location = New System.Drawing.Point(852, 260)
        Me._groupBox6.Name = "_groupBox6"
        Me._groupBox6.Size = New System.Drawing.Size(330, 225)
        Me._groupBox6.TabIndex = 136
        Me._groupBox6.Text = "INPUT ALARM"
        '
        '_textBox2
        '
        Me._textBox2.Location = New System.Drawing.Point(88, 43)
        Me._textBox2.Name = "_textBox2"
        Me._textBox2.Size = New System.Drawing.Size(209, 16)
        Me._textBox2.TabIndex = 10
        '
        '_textBox3
        '
        Me._textBox3.Location = New System.Drawing.Point(88, 76)
        Me._textBox3.Name = "_textBox3"
        Me._textBox3.Size = New System.Drawing.Size(209, 16)
        Me._textBox3.TabIndex = 9
        '
        '_textBox4
        '
        Me._textBox4.Location = New System.Drawing.Point(88, 109)
        Me._textBox4.Name = "_textBox4"
        Me._textBox4.Size = New System.Drawing.Size(209, 16)
        Me._textBox4.TabIndex = 8
        '
        '_textBox5
        '
        Me._textBox5.Location = New System.Drawing.Point(88, 142)
        Me._textBox5.Name = "_textBox5"
        Me._textBox5.Size = New System.Drawing.Size(209, 16)
        Me._textBox5.TabIndex = 7
        '
        '_textBox6
        '
        Me._textBox6.Location = New System.Drawing.Point(88, 175)
        Me._textBox6.Name = "_textBox6"
        Me._textBox6.Size = New System.Drawing.Size(209, 16)
        Me._textBox6.TabIndex = 6
        '
        '_label5
        '
        Me._label5.Location = New System.Drawing.Point(17, 177)
        Me._label5.Name = "_label5"
        Me._label5.Size = New System.Drawing.Size(41, 23)
        Me._label5.TabIndex = 15
        Me._label5.Text = "TOP"
        '
        '_label6
        '
        Me._label6.Location = New System.Drawing.Point(16, 78)
        Me._label6.Name = "_label6"
        Me._label6.Size = New System.Drawing.Size(57, 23)
        Me._label6.TabIndex = 14
        Me._label6.Text = "ALARM2"
        '
        '_label7
        '
        Me._label7.Location = New System.Drawing.Point(16, 45)
        Me._label7.Name = "_label7"
        Me._label7.Size = New System.Drawing.Size(65, 23)
        Me._label7.TabIndex = 13
        Me._label7.Text = "BOTTOM"
        '
        '_label8
        '
        Me._label8.Location = New System.Drawing.Point(16, 144)
        Me._label8.Name = "_label8"
        Me._label8.Size = New System.Drawing.Size(65, 23)
        Me._label8.TabIndex = 12
        Me._label8.Text = "ALARM1"
        '
        '_label9
        '
        Me._label9.Location = New System.Drawing.Point(17, 111)
        Me._label9.Name = "_label9"
        Me._label9.Size = New System.Drawing.Size(57, 23)
        Me._label9.TabIndex = 11
        Me._label9.Text = StringTable.GetString(-1176785819)
        '
        '_groupBox7
        '
        Me._groupBox7.Controls.Add(Me._comboBox1)
        Me._groupBox7.Controls.Add(Me._comboBox2)
        Me._groupBox7.Controls.Add(Me._comboBox3)
        Me._groupBox7.Controls.Add(Me._comboBox4)
        Me._groupBox7.Controls.Add(Me._comboBox5)
        Me._groupBox7.Controls.Add(Me._button4)
        Me._groupBox7.Controls.Add(Me._button5)
        Me._groupBox7.Controls.Add(Me._button6)
        Me._groupBox7.Controls.Add(Me._button7)
        Me._groupBox7.Controls.Add(Me._label10)
        Me._groupBox7.Controls.Add(Me._label11)
        Me._groupBox7.Controls.Add(Me._label12)
        Me._groupBox7.Controls.Add(Me._label13)
        Me._groupBox7.Controls.Add(Me._label14)
        Me._groupBox7.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me._groupBox7.Location = New System.Drawing.Point(852, 40)
        Me._groupBox7.Name = "_groupBox7"
        Me._groupBox7.Size = New System.Drawing.Size(330, 214)
        Me._groupBox7.TabIndex = 135
        Me._groupBox7.Text = "NAMA LOKASI OUTPUT"
        '
        '_comboBox1
        '
        Me._comboBox1.Location = New System.Drawing.Point(88, 164)
        Me._comboBox1.Name = "_comboBox1"
        Me._comboBox1.Size = New System.Drawing.Size(137, 23)
        Me._comboBox1.TabIndex = 25
        '
        '_comboBox2
        '
        Me._comboBox2.Location = New System.Drawing.Point(88, 65)
        Me._comboBox2.Name = "_comboBox2"
        Me._comboBox2.Size = New System.Drawing.Size(137, 23)
        Me._comboBox2.TabIndex = 24
        '
        '_comboBox3
        '
        Me._comboBox3.Location = New System.Drawing.Point(88, 131)
        Me._comboBox3.Name = "_comboBox3"
        Me._comboBox3.Size = New System.Drawing.Size(137, 23)
        Me._comboBox3.TabIndex = 23
        '
        '_comboBox4
        '
        Me._comboBox4.Location = New System.Drawing.Point(88, 32)
        Me._comboBox4.Name = "_comboBox4"
        Me._comboBox4.Size = New System.Drawing.Size(137, 23)
        Me._comboBox4.TabIndex = 22
        '
        '_comboBox5
        '
        Me._comboBox5.Location = New System.Drawing.Point(88, 98)
        Me._comboBox5.Name = "_comboBox5"
        Me._comboBox5.Size = New System.Drawing.Size(137, 23)
        Me._comboBox5.TabIndex = 21
        '
        '_button4
        '
        Me._button4.FlatAppearance.BorderSize = 0
        Me._button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._button4.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._button4.Location = New System.Drawing.Point(243, 27)
        Me._button4.Name = "_button4"
        Me._button4.Size = New System.Drawing.Size(80, 29)
        Me._button4.TabIndex = 20
        Me._button4.Text = "EDIT"
        '
        '_button5
        '
        Me._button5.FlatAppearance.BorderSize = 0
        Me._button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._button5.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._button5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._button5.Location = New System.Drawing.Point(243, 61)
        Me._button5.Name = "_button5"
        Me._button5.Size = New System.Drawing.Size(80, 29)
        Me._button5.TabIndex = 19
        Me._button5.Text = "EDIT"
        '
        '_button6
        '
        Me._button6.FlatAppearance.BorderSize = 0
        Me._button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._button6.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._button6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._button6.Location = New System.Drawing.Point(243, 126)
        Me._button6.Name = "_button6"
        Me._button6.Size = New System.Drawing.Size(80, 29)
        Me._button6.TabIndex = 18
        Me._button6.Text = "EDIT"
        '
        '_button7
        '
        Me._button7.FlatAppearance.BorderSize = 0
        Me._button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._button7.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._button7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._button7.Location = New System.Drawing.Point(243, 159)
        Me._button7.Name = "_button7"
        Me._button7.Size = New System.Drawing.Size(80, 29)
        Me._button7.TabIndex = 17
        Me._button7.Text = "EDIT"
        '
        '_label10
        '
        Me._label10.Location = New System.Drawing.Point(17, 166)
        Me._label10.Name = "_label10"
        Me._label10.Size = New System.Drawing.Size(41, 23)
        Me._label10.TabIndex = 30
        Me._label10.Text = "TOP"
        '
        '_label11
        '
        Me._label11.Location = New System.Drawing.Point(16, 69)
        Me._label11.Name = "_label11"
        Me._label11.Size = New System.Drawing.Size(57, 23)
        Me._label11.TabIndex = 29
        Me._label11.Text = "ALARM2"
        '
        '_label12
        '
        Me._label12.Location = New System.Drawing.Point(16, 36)
        Me._label12.Name = "_label12"
        Me._label12.Size = New System.Drawing.Size(65, 23)
        Me._label12.TabIndex = 28
        Me._label12.Text = "BOTTOM"
        '
        '_label13
        '
        Me._label13.Location = New System.Drawing.Point(17, 136)
        Me._label13.Name = "_label13"
        Me._label13.Size = New System.Drawing.Size(65, 23)
        Me._label13.TabIndex = 27
        Me._label13.Text = "ALARM1"
        '
        '_label14
        '
        Me._label14.Location = New System.Drawing.Point(16, 103)
        Me._label14.Name = "_label14"
        Me._label14.Size = New System.Drawing.Size(57, 23)
        Me._label14.TabIndex = 26
        Me._label14.Text = StringTable.GetString(-1176785819)
        '
        '_groupBox8
        '
        Me._groupBox8.Controls.Add(Me._checkBox31)
        Me._groupBox8.Controls.Add(Me._checkBox32)
        Me._groupBox8.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._groupBox8.Location = New System.Drawing.Point(852, 491)
        Me._groupBox8.Name = "_groupBox8"
        Me._groupBox8.Size = New System.Drawing.Size(330, 60)
        Me._groupBox8.TabIndex = 137
        Me._groupBox8.Text = "SMS ALARM"
        '
        '_checkBox31
        '
        Me._checkBox31.Location = New System.Drawing.Point(142, 23)
        Me._checkBox31.Name = "_checkBox31"
        Me._checkBox31.Size = New System.Drawing.Size(181, 20)
        Me._checkBox31.TabIndex = 95
        Me._checkBox31.Text = "Pengirim SMS"
        '
        '_checkBox32
        '
        Me._checkBox32.Location = New System.Drawing.Point(16, 23)
        Me._checkBox32.Name = "_checkBox32"
        Me._checkBox32.Size = New System.Drawing.Size(120, 20)
        Me._checkBox32.TabIndex = 94
        Me._checkBox32.Text = "Pengirim SMS"
        '
        '_groupBox9
        '
        Me._groupBox9.Controls.Add(Me._textBox7)
        Me._groupBox9.Controls.Add(Me._textBox8)
        Me._groupBox9.Controls.Add(Me._textBox9)
        Me._groupBox9.Controls.Add(Me._label15)
        Me._groupBox9.Controls.Add(Me._label16)
        Me._groupBox9.Controls.Add(Me._label17)
        Me._groupBox9.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._groupBox9.Location = New System.Drawing.Point(40, 40)
        Me._groupBox9.Name = "_groupBox9"
        Me._groupBox9.Size = New System.Drawing.Size(400, 129)
        Me._groupBox9.TabIndex = 87
        Me._groupBox9.Text = "  Setup Database Password    "
        '
        '_textBox7
        '
        Me._textBox7.Location = New System.Drawing.Point(130, 56)
        Me._textBox7.Name = "_textBox7"
        Me._textBox7.Size = New System.Drawing.Size(233, 23)
        Me._textBox7.TabIndex = 92
        '
        '_textBox8
        '
        Me._textBox8.Location = New System.Drawing.Point(130, 85)
        Me._textBox8.Name = "_textBox8"
        Me._textBox8.Size = New System.Drawing.Size(233, 23)
        Me._textBox8.TabIndex = 91
        '
        '_textBox9
        '
        Me._textBox9.Location = New System.Drawing.Point(130, 27)
        Me._textBox9.Name = "_textBox9"
        Me._textBox9.Size = New System.Drawing.Size(233, 23)
        Me._textBox9.TabIndex = 90
        '
        '_label15
        '
        Me._label15.Location = New System.Drawing.Point(32, 64)
        Me._label15.Name = "_label15"
        Me._label15.Size = New System.Drawing.Size(49, 17)
        Me._label15.TabIndex = 93
        Me._label15.Text = "IPADDRESS"
        '
        '_label16
        '
        Me._label16.Location = New System.Drawing.Point(32, 32)
        Me._label16.Name = "_label16"
        Me._label16.Size = New System.Drawing.Size(57, 21)
        Me._label16.TabIndex = 89
        Me._label16.Text = "USER NAME"
        '
        '_label17
        '
        Me._label17.Location = New System.Drawing.Point(32, 96)
        Me._label17.Name = "_label17"
        Me._label17.Size = New System.Drawing.Size(57, 17)
        Me._label17.TabIndex = 88
        Me._label17.Text = StringTable.GetString(-1176784715)
        '
        '_groupBox10
        '
        Me._groupBox10.Controls.Add(Me._radioButton1)
        Me._groupBox10.Controls.Add(Me._radioButton2)
        Me._groupBox10.Controls.Add(Me._radioButton3)
        Me._groupBox10.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._groupBox10.Location = New System.Drawing.Point(40, 519)
        Me._groupBox10.Name = "_groupBox10"
        Me._groupBox10.Size = New System.Drawing.Size(400, 60)
        Me._groupBox10.TabIndex = 71
        Me._groupBox10.Text = "Mode Dummy"
        '
        '_radioButton1
        '
        Me._radioButton1.Location = New System.Drawing.Point(24, 24)
        Me._radioButton1.Name = "_radioButton1"
        Me._radioButton1.Size = New System.Drawing.Size(80, 20)
        Me._radioButton1.TabIndex = 73
        Me._radioButton1.Text = "Tidak"
        '
        '_radioButton2
        '
        Me._radioButton2.Location = New System.Drawing.Point(111, 24)
        Me._radioButton2.Name = "_radioButton2"
        Me._radioButton2.Size = New System.Drawing.Size(80, 20)
        Me._radioButton2.TabIndex = 72
        Me._radioButton2.Text = "Ya"
        '
        '_radioButton3
        '
        Me._radioButton3.Location = New System.Drawing.Point(198, 24)
        Me._radioButton3.Name = "_radioButton3"
        Me._radioButton3.Size = New System.Drawing.Size(110, 20)
        Me._radioButton3.TabIndex = 74
        Me._radioButton3.Text = "_radioButton3"
        '
        '_groupBox11
        '
        Me._groupBox11.Controls.Add(Me._label18)
        Me._groupBox11.Controls.Add(Me._textBox10)
        Me._groupBox11.Controls.Add(Me._label19)
        Me._groupBox11.Controls.Add(Me._comboBox6)
        Me._groupBox11.Controls.Add(Me._label20)
        Me._groupBox11.Controls.Add(Me._textBox11)
        Me._groupBox11.Controls.Add(Me._label21)
        Me._groupBox11.Controls.Add(Me._label22)
        Me._groupBox11.Controls.Add(Me._comboBox7)
        Me._groupBox11.Controls.Add(Me._comboBox8)
        Me._groupBox11.Controls.Add(Me._textBox12)
        Me._groupBox11.Controls.Add(Me._button8)
        Me._groupBox11.Controls.Add(Me._button9)
        Me._groupBox11.Controls.Add(Me._comboBox9)
        Me._groupBox11.Controls.Add(Me._comboBox10)
        Me._groupBox11.Controls.Add(Me._comboBox11)
        Me._groupBox11.Controls.Add(Me._button10)
        Me._groupBox11.Controls.Add(Me._label23)
        Me._groupBox11.Controls.Add(Me._label24)
        Me._groupBox11.Controls.Add(Me._label25)
        Me._groupBox11.Controls.Add(Me._label26)
        Me._groupBox11.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._groupBox11.Location = New System.Drawing.Point(40, 175)
        Me._groupBox11.Name = "_groupBox11"
        Me._groupBox11.Size = New System.Drawing.Size(400, 338)
        Me._groupBox11.TabIndex = 129
        Me._groupBox11.Text = "LOKASI DAN OUTPUT MONITORING"
        '
        '_label18
        '
        Me._label18.Location = New System.Drawing.Point(16, 97)
        Me._label18.Name = "_label18"
        Me._label18.Size = New System.Drawing.Size(104, 20)
        Me._label18.TabIndex = 142
        Me._label18.Text = "Nama Lokasi"
        '
        '_textBox10
        '
        Me._textBox10.Location = New System.Drawing.Point(130, 95)
        Me._textBox10.Name = "_textBox10"
        Me._textBox10.Size = New System.Drawing.Size(225, 23)
        Me._textBox10.TabIndex = 141
        '
        '_label19
        '
        Me._label19.Location = New System.Drawing.Point(16, 168)
        Me._label19.Name = "_label19"
        Me._label19.Size = New System.Drawing.Size(104, 20)
        Me._label19.TabIndex = 20
        Me._label19.Text = "Jenis Input"
        '
        '_comboBox6
        '
        Me._comboBox6.Location = New System.Drawing.Point(130, 164)
        Me._comboBox6.Name = "_comboBox6"
        Me._comboBox6.Size = New System.Drawing.Size(137, 23)
        Me._comboBox6.TabIndex = 19
        '
        '_label20
        '
        Me._label20.Location = New System.Drawing.Point(16, 234)
        Me._label20.Name = "_label20"
        Me._label20.Size = New System.Drawing.Size(57, 20)
        Me._label20.TabIndex = 18
        Me._label20.Text = "Default"
        '
        '_textBox11
        '
        Me._textBox11.Location = New System.Drawing.Point(130, 230)
        Me._textBox11.Name = "_textBox11"
        Me._textBox11.Size = New System.Drawing.Size(225, 23)
        Me._textBox11.TabIndex = 17
        '
        '_label21
        '
        Me._label21.Location = New System.Drawing.Point(16, 202)
        Me._label21.Name = "_label21"
        Me._label21.Size = New System.Drawing.Size(57, 20)
        Me._label21.TabIndex = 16
        Me._label21.Text = "Min Temp"
        '
        '_label22
        '
        Me._label22.Location = New System.Drawing.Point(16, 134)
        Me._label22.Name = "_label22"
        Me._label22.Size = New System.Drawing.Size(57, 20)
        Me._label22.TabIndex = 15
        Me._label22.Text = StringTable.GetString(-1176784715)
        '
        '_comboBox7
        '
        Me._comboBox7.Location = New System.Drawing.Point(130, 131)
        Me._comboBox7.Name = "_comboBox7"
        Me._comboBox7.Size = New System.Drawing.Size(137, 23)
        Me._comboBox7.TabIndex = 14
        '
        '_comboBox8
        '
        Me._comboBox8.Location = New System.Drawing.Point(130, 197)
        Me._comboBox8.Name = "_comboBox8"
        Me._comboBox8.Size = New System.Drawing.Size(137, 23)
        Me._comboBox8.TabIndex = 13
        '
        '_textBox12
        '
        Me._textBox12.Location = New System.Drawing.Point(130, 263)
        Me._textBox12.Name = "_textBox12"
        Me._textBox12.Size = New System.Drawing.Size(225, 23)
        Me._textBox12.TabIndex = 7
        '
        '_button8
        '
        Me._button8.FlatAppearance.BorderSize = 0
        Me._button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._button8.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._button8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._button8.Location = New System.Drawing.Point(305, 62)
        Me._button8.Name = "_button8"
        Me._button8.Size = New System.Drawing.Size(80, 29)
        Me._button8.TabIndex = 6
        Me._button8.Text = "EDIT"
        '
        '_button9
        '
        Me._button9.FlatAppearance.BorderSize = 0
        Me._button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._button9.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._button9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._button9.Location = New System.Drawing.Point(305, 296)
        Me._button9.Name = "_button9"
        Me._button9.Size = New System.Drawing.Size(80, 29)
        Me._button9.TabIndex = 5
        Me._button9.Text = "EDIT"
        '
        '_comboBox9
        '
        Me._comboBox9.Location = New System.Drawing.Point(115, 29)
        Me._comboBox9.Name = "_comboBox9"
        Me._comboBox9.Size = New System.Drawing.Size(175, 23)
        Me._comboBox9.TabIndex = 4
        '
        '_comboBox10
        '
        Me._comboBox10.Location = New System.Drawing.Point(115, 62)
        Me._comboBox10.Name = "_comboBox10"
        Me._comboBox10.Size = New System.Drawing.Size(175, 23)
        Me._comboBox10.TabIndex = 3
        '
        '_comboBox11
        '
        Me._comboBox11.Location = New System.Drawing.Point(115, 296)
        Me._comboBox11.Name = "_comboBox11"
        Me._comboBox11.Size = New System.Drawing.Size(175, 23)
        Me._comboBox11.TabIndex = 2
        '
        '_button10
        '
        Me._button10.FlatAppearance.BorderSize = 0
        Me._button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._button10.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._button10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._button10.Location = New System.Drawing.Point(305, 29)
        Me._button10.Name = "_button10"
        Me._button10.Size = New System.Drawing.Size(80, 29)
        Me._button10.TabIndex = 1
        Me._button10.Text = "EDIT"
        '
        '_label23
        '
        Me._label23.Location = New System.Drawing.Point(16, 268)
        Me._label23.Name = "_label23"
        Me._label23.Size = New System.Drawing.Size(57, 20)
        Me._label23.TabIndex = 11
        Me._label23.Text = "Password"
        '
        '_label24
        '
        Me._label24.Location = New System.Drawing.Point(16, 301)
        Me._label24.Name = "_label24"
        Me._label24.Size = New System.Drawing.Size(57, 20)
        Me._label24.TabIndex = 10
        Me._label24.Text = "UserName"
        '
        '_label25
        '
        Me._label25.Location = New System.Drawing.Point(16, 65)
        Me._label25.Name = "_label25"
        Me._label25.Size = New System.Drawing.Size(84, 20)
        Me._label25.TabIndex = 9
        Me._label25.Text = "NAMA KOMUNIKASI"
        '
        '_label26
        '
        Me._label26.Location = New System.Drawing.Point(16, 30)
        Me._label26.Name = "_label26"
        Me._label26.Size = New System.Drawing.Size(102, 20)
        Me._label26.TabIndex = 8
        Me._label26.Text = "Choose File"
        '
        'ServiceManagerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1234, 661)
        Me.Controls.Add(Me._groupBox11)
        Me.Controls.Add(Me._groupBox10)
        Me.Controls.Add(Me._groupBox9)
        Me.Controls.Add(Me._groupBox8)
        Me.Controls.Add(Me._groupBox7)
        Me.Controls.Add(Me._groupBox6)
        Me.Controls.Add(Me._groupBox5)
        Me.Controls.Add(Me._groupBox4)
        Me.Controls.Add(Me._groupBox3)
        Me.Controls.Add(Me._groupBox2)
        Me.Controls.Add(Me._groupBox1)
        Me.Controls.Add(Me._panel1)
        Me.Controls.Add(Me._label4)
        Me.Controls.Add(Me._label3)
        Me.Controls.Add(Me._label2)
        Me.Controls.Add(Me._label1)
        Me.Controls.Add(Me._textBox1)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "ServiceManagerForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me._panel1.ResumeLayout(False)
        Me._groupBox1.ResumeLayout(False)
        Me._groupBox2.ResumeLayout(False)
        Me._groupBox3.ResumeLayout(False)
        Me._groupBox4.ResumeLayout(False)
        Me._groupBox5.ResumeLayout(False)
        Me._groupBox6.ResumeLayout(False)
        Me._groupBox6.PerformLayout()
        Me._groupBox7.ResumeLayout(False)
        Me._groupBox7.PerformLayout()
        Me._groupBox8.ResumeLayout(False)
        Me._groupBox9.ResumeLayout(False)
        Me._groupBox9.PerformLayout()
        Me._groupBox10.ResumeLayout(False)
        Me._groupBox11.ResumeLayout(False)
        Me._groupBox11.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
