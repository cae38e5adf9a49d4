Partial Friend NotInheritable Class OptionsForm3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these fields. Assigning another control to a field
    ''' moves its handlers to that control, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents MainPanel As Panel
    Friend WithEvents ConfirmButton As Button
    ''' <summary>
    ''' Shadows hides Form.CancelButton, so Me.CancelButton refers to this button, not the property
    ''' that binds the Esc key. Setting that binding needs MyBase.CancelButton.
    ''' </summary>
    Public Shadows WithEvents CancelButton As Button
    ''' <summary>
    ''' Public reaches no further than Friend here, because the enclosing class is Friend.
    ''' </summary>
    Public WithEvents ResetButton As Button
    Public WithEvents OptionCheckBox01 As CheckBox
    Public WithEvents OptionGroup01 As GroupBox
    Public WithEvents InputTextBox01 As TextBox
    Public WithEvents InputTextBox02 As TextBox
    Public WithEvents InputTextBox03 As TextBox
    Public WithEvents InputTextBox04 As TextBox
    Public WithEvents InputTextBox05 As TextBox
    Public WithEvents SecondTextBox6 As TextBox
    Public WithEvents CaptionLabel01 As Label
    Public WithEvents CaptionLabel02 As Label
    Public WithEvents CaptionLabel03 As Label
    Public WithEvents SecondLabel4 As Label
    Public WithEvents CaptionLabel05 As Label
    Public WithEvents CaptionLabel06 As Label
    Public WithEvents OptionGroup02 As GroupBox
    Public WithEvents OptionCheckBox02 As CheckBox
    Public WithEvents OptionCheckBox03 As CheckBox
    Public WithEvents OptionCheckBox04 As CheckBox
    Public WithEvents OptionCheckBox05 As CheckBox
    Public WithEvents OptionCheckBox06 As CheckBox
    Public WithEvents OptionCheckBox07 As CheckBox
    Public WithEvents OptionCheckBox08 As CheckBox
    Public WithEvents OptionGroup03 As GroupBox
    Public WithEvents OptionCheckBox09 As CheckBox
    Public WithEvents FourthCheckBox2 As CheckBox
    Public WithEvents OptionCheckBox11 As CheckBox
    Public WithEvents OptionCheckBox12 As CheckBox
    Public WithEvents OptionCheckBox13 As CheckBox
    Public WithEvents OptionCheckBox14 As CheckBox
    Public WithEvents OptionCheckBox15 As CheckBox
    Public WithEvents OptionCheckBox16 As CheckBox
    Public WithEvents OptionCheckBox17 As CheckBox
    Public WithEvents OptionCheckBox18 As CheckBox
    Public WithEvents OptionCheckBox19 As CheckBox
    Public WithEvents OptionCheckBox20 As CheckBox
    Public WithEvents OptionGroup04 As GroupBox
    Public WithEvents OptionCheckBox21 As CheckBox
    Public WithEvents OptionCheckBox22 As CheckBox
    Public WithEvents OptionCheckBox23 As CheckBox
    Public WithEvents OptionCheckBox24 As CheckBox
    Public WithEvents OptionGroup05 As GroupBox
    Public WithEvents OptionCheckBox25 As CheckBox
    Public WithEvents OptionCheckBox26 As CheckBox
    Public WithEvents OptionCheckBox27 As CheckBox
    Public WithEvents OptionGroup06 As GroupBox
    Public WithEvents OptionCheckBox28 As CheckBox
    Public WithEvents OptionCheckBox29 As CheckBox
    Public WithEvents OptionCheckBox30 As CheckBox
    Public WithEvents OptionGroup07 As GroupBox
    Public WithEvents InputTextBox07 As TextBox
    Public WithEvents InputTextBox08 As TextBox
    Public WithEvents InputTextBox09 As TextBox
    Public WithEvents InputTextBox10 As TextBox
    Public WithEvents InputTextBox11 As TextBox
    Public WithEvents CaptionLabel07 As Label
    Public WithEvents CaptionLabel08 As Label
    Public WithEvents CaptionLabel09 As Label
    Public WithEvents CaptionLabel10 As Label
    Public WithEvents CaptionLabel11 As Label

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Components = New System.ComponentModel.Container
        Me.HelpTips = New System.Windows.Forms.ToolTip(Me.Components)
        Me.FirstGroupBox = New System.Windows.Forms.GroupBox
        Me.FirstTextBox1 = New System.Windows.Forms.TextBox
        Me.FirstLabel1 = New System.Windows.Forms.Label
        Me.FirstTextBox2 = New System.Windows.Forms.TextBox
        Me.FirstLabel2 = New System.Windows.Forms.Label
        Me.FirstTextBox3 = New System.Windows.Forms.TextBox
        Me.FirstLabel3 = New System.Windows.Forms.Label
        Me.FirstTextBox4 = New System.Windows.Forms.TextBox
        Me.FirstLabel4 = New System.Windows.Forms.Label
        Me.FirstLabel5 = New System.Windows.Forms.Label
        Me.FirstLabel6 = New System.Windows.Forms.Label
        Me.FirstLabel7 = New System.Windows.Forms.Label
        Me.FirstPanel = New System.Windows.Forms.Panel
        Me.FirstButton1 = New System.Windows.Forms.Button
        Me.FirstButton2 = New System.Windows.Forms.Button
        Me.FirstButton3 = New System.Windows.Forms.Button
        Me.FirstCheckBox = New System.Windows.Forms.CheckBox
        Me.SecondGroupBox = New System.Windows.Forms.GroupBox
        Me.SecondTextBox1 = New System.Windows.Forms.TextBox
        Me.SecondLabel1 = New System.Windows.Forms.Label
        Me.SecondTextBox2 = New System.Windows.Forms.TextBox
        Me.SecondLabel2 = New System.Windows.Forms.Label
        Me.SecondTextBox3 = New System.Windows.Forms.TextBox
        Me.SecondLabel3 = New System.Windows.Forms.Label
        Me.SecondTextBox4 = New System.Windows.Forms.TextBox
        Me.SecondLabel4 = New System.Windows.Forms.Label
        Me.SecondTextBox5 = New System.Windows.Forms.TextBox
        Me.SecondLabel5 = New System.Windows.Forms.Label
        Me.SecondTextBox6 = New System.Windows.Forms.TextBox
        Me.SecondLabel6 = New System.Windows.Forms.Label
        Me.ThirdGroupBox = New System.Windows.Forms.GroupBox
        Me.ThirdCheckBox1 = New System.Windows.Forms.CheckBox
        Me.ThirdCheckBox2 = New System.Windows.Forms.CheckBox
        Me.ThirdCheckBox3 = New System.Windows.Forms.CheckBox
        Me.ThirdCheckBox4 = New System.Windows.Forms.CheckBox
        Me.ThirdCheckBox5 = New System.Windows.Forms.CheckBox
        Me.ThirdCheckBox6 = New System.Windows.Forms.CheckBox
        Me.ThirdCheckBox7 = New System.Windows.Forms.CheckBox
        Me.FourthGroupBox = New System.Windows.Forms.GroupBox
        Me.FourthCheckBox1 = New System.Windows.Forms.CheckBox
        Me.FourthCheckBox2 = New System.Windows.Forms.CheckBox
        Me.FourthCheckBox3 = New System.Windows.Forms.CheckBox
        Me.FourthCheckBox4 = New System.Windows.Forms.CheckBox
        Me.FourthCheckBox5 = New System.Windows.Forms.CheckBox
        Me.FourthCheckBox6 = New System.Windows.Forms.CheckBox
        Me.FourthCheckBox7 = New System.Windows.Forms.CheckBox
        Me.FourthCheckBox8 = New System.Windows.Forms.CheckBox
        Me.FourthCheckBox9 = New System.Windows.Forms.CheckBox
        Me.FourthCheckBox10 = New System.Windows.Forms.CheckBox
        Me.FourthCheckBox11 = New System.Windows.Forms.CheckBox
        Me.FourthCheckBox12 = New System.Windows.Forms.CheckBox
        Me.FifthGroupBox = New System.Windows.Forms.GroupBox
        Me.FifthCheckBox1 = New System.Windows.Forms.CheckBox
        Me.FifthCheckBox2 = New System.Windows.Forms.CheckBox
        Me.FifthCheckBox3 = New System.Windows.Forms.CheckBox
        Me.FifthCheckBox4 = New System.Windows.Forms.CheckBox
        Me.SixthGroupBox = New System.Windows.Forms.GroupBox
        Me.SixthCheckBox1 = New System.Windows.Forms.CheckBox
        Me.SixthCheckBox2 = New System.Windows.Forms.CheckBox
        Me.SixthCheckBox3 = New System.Windows.Forms.CheckBox
        Me.SeventhGroupBox = New System.Windows.Forms.GroupBox
        Me.SeventhCheckBox1 = New System.Windows.Forms.CheckBox
        Me.SeventhCheckBox2 = New System.Windows.Forms.CheckBox
        Me.SeventhCheckBox3 = New System.Windows.Forms.CheckBox
        Me.EighthGroupBox = New System.Windows.Forms.GroupBox
        Me.EighthTextBox1 = New System.Windows.Forms.TextBox
        Me.EighthLabel1 = New System.Windows.Forms.Label
        Me.EighthTextBox2 = New System.Windows.Forms.TextBox
        Me.EighthLabel2 = New System.Windows.Forms.Label
        Me.EighthTextBox3 = New System.Windows.Forms.TextBox
        Me.EighthLabel3 = New System.Windows.Forms.Label
        Me.EighthTextBox4 = New System.Windows.Forms.TextBox
        Me.EighthLabel4 = New System.Windows.Forms.Label
        Me.EighthTextBox5 = New System.Windows.Forms.TextBox
        Me.EighthLabel5 = New System.Windows.Forms.Label
        Me.NinthGroupBox = New System.Windows.Forms.GroupBox
        Me.NinthComboBox1 = New System.Windows.Forms.ComboBox
        Me.NinthLabel1 = New System.Windows.Forms.Label
        Me.NinthComboBox2 = New System.Windows.Forms.ComboBox
        Me.NinthLabel2 = New System.Windows.Forms.Label
        Me.NinthComboBox3 = New System.Windows.Forms.ComboBox
        Me.NinthLabel3 = New System.Windows.Forms.Label
        Me.NinthComboBox4 = New System.Windows.Forms.ComboBox
        Me.NinthLabel4 = New System.Windows.Forms.Label
        Me.NinthComboBox5 = New System.Windows.Forms.ComboBox
        Me.NinthLabel5 = New System.Windows.Forms.Label
        Me.NinthButton1 = New System.Windows.Forms.Button
        Me.NinthButton2 = New System.Windows.Forms.Button
        Me.NinthButton3 = New System.Windows.Forms.Button
        Me.NinthButton4 = New System.Windows.Forms.Button
        Me.TenthGroupBox = New System.Windows.Forms.GroupBox
        Me.TenthCheckBox1 = New System.Windows.Forms.CheckBox
        Me.TenthCheckBox2 = New System.Windows.Forms.CheckBox
        Me.TenthTextBox1 = New System.Windows.Forms.TextBox
        Me.TenthLabel1 = New System.Windows.Forms.Label
        Me.TenthTextBox2 = New System.Windows.Forms.TextBox
        Me.TenthLabel2 = New System.Windows.Forms.Label
        Me.TenthTextBox3 = New System.Windows.Forms.TextBox
        Me.TenthLabel3 = New System.Windows.Forms.Label
        Me.MainPanel = New System.Windows.Forms.Panel
        Me.ConfirmButton = New System.Windows.Forms.Button
        Me.CancelButton = New System.Windows.Forms.Button
        Me.ResetButton = New System.Windows.Forms.Button
        Me.OptionCheckBox01 = New System.Windows.Forms.CheckBox
        Me.OptionGroup01 = New System.Windows.Forms.GroupBox
        Me.InputTextBox01 = New System.Windows.Forms.TextBox
        Me.CaptionLabel01 = New System.Windows.Forms.Label
        Me.InputTextBox02 = New System.Windows.Forms.TextBox
        Me.CaptionLabel02 = New System.Windows.Forms.Label
        Me.InputTextBox03 = New System.Windows.Forms.TextBox
        Me.CaptionLabel03 = New System.Windows.Forms.Label
        Me.InputTextBox04 = New System.Windows.Forms.TextBox
        Me.CaptionLabel05 = New System.Windows.Forms.Label
        Me.InputTextBox05 = New System.Windows.Forms.TextBox
        Me.CaptionLabel06 = New System.Windows.Forms.Label
        Me.OptionGroup02 = New System.Windows.Forms.GroupBox
        Me.OptionCheckBox02 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox03 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox04 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox05 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox06 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox07 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox08 = New System.Windows.Forms.CheckBox
        Me.OptionGroup03 = New System.Windows.Forms.GroupBox
        Me.OptionCheckBox09 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox11 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox12 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox13 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox14 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox15 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox16 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox17 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox18 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox19 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox20 = New System.Windows.Forms.CheckBox
        Me.OptionGroup04 = New System.Windows.Forms.GroupBox
        Me.OptionCheckBox21 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox22 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox23 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox24 = New System.Windows.Forms.CheckBox
        Me.OptionGroup05 = New System.Windows.Forms.GroupBox
        Me.OptionCheckBox25 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox26 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox27 = New System.Windows.Forms.CheckBox
        Me.OptionGroup06 = New System.Windows.Forms.GroupBox
        Me.OptionCheckBox28 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox29 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox30 = New System.Windows.Forms.CheckBox
        Me.OptionGroup07 = New System.Windows.Forms.GroupBox
        Me.InputTextBox07 = New System.Windows.Forms.TextBox
        Me.CaptionLabel07 = New System.Windows.Forms.Label
        Me.InputTextBox08 = New System.Windows.Forms.TextBox
        Me.CaptionLabel08 = New System.Windows.Forms.Label
        Me.InputTextBox09 = New System.Windows.Forms.TextBox
        Me.CaptionLabel09 = New System.Windows.Forms.Label
        Me.InputTextBox10 = New System.Windows.Forms.TextBox
        Me.CaptionLabel10 = New System.Windows.Forms.Label
        Me.InputTextBox11 = New System.Windows.Forms.TextBox
        Me.CaptionLabel11 = New System.Windows.Forms.Label
        Me.FirstGroupBox.SuspendLayout()
        Me.FirstPanel.SuspendLayout()
        Me.SecondGroupBox.SuspendLayout()
        Me.ThirdGroupBox.SuspendLayout()
        Me.FourthGroupBox.SuspendLayout()
        Me.FifthGroupBox.SuspendLayout()
        Me.SixthGroupBox.SuspendLayout()
        Me.SeventhGroupBox.SuspendLayout()
        Me.EighthGroupBox.SuspendLayout()
        Me.NinthGroupBox.SuspendLayout()
        Me.TenthGroupBox.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        Me.OptionGroup01.SuspendLayout()
        Me.OptionGroup02.SuspendLayout()
        Me.OptionGroup03.SuspendLayout()
        Me.OptionGroup04.SuspendLayout()
        Me.OptionGroup05.SuspendLayout()
        Me.OptionGroup06.SuspendLayout()
        Me.OptionGroup07.SuspendLayout()
        Me.SuspendLayout()
        '
        'FirstGroupBox
        '
        Me.FirstGroupBox.Controls.Add(Me.FirstTextBox1)
        Me.FirstGroupBox.Controls.Add(Me.FirstLabel1)
        Me.FirstGroupBox.Controls.Add(Me.FirstTextBox2)
        Me.FirstGroupBox.Controls.Add(Me.FirstLabel2)
        Me.FirstGroupBox.Controls.Add(Me.FirstTextBox3)
        Me.FirstGroupBox.Controls.Add(Me.FirstLabel3)
        Me.FirstGroupBox.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstGroupBox.Location = New System.Drawing.Point(40, 40)
        Me.FirstGroupBox.Name = "FirstGroupBox"
        Me.FirstGroupBox.Size = New System.Drawing.Size(400, 130)
        Me.FirstGroupBox.TabIndex = 128
        Me.FirstGroupBox.Text = StringTable.GetString(-1176781832)
        '
        'FirstTextBox1
        '
        Me.FirstTextBox1.Location = New System.Drawing.Point(80, 24)
        Me.FirstTextBox1.Name = "FirstTextBox1"
        Me.FirstTextBox1.Size = New System.Drawing.Size(233, 16)
        Me.FirstTextBox1.TabIndex = 78
        '
        'FirstLabel1
        '
        Me.FirstLabel1.Location = New System.Drawing.Point(16, 27)
        Me.FirstLabel1.Name = "FirstLabel1"
        Me.FirstLabel1.Size = New System.Drawing.Size(57, 21)
        Me.FirstLabel1.TabIndex = 80
        Me.FirstLabel1.Text = StringTable.GetString(-1176783636)
        '
        'FirstTextBox2
        '
        Me.FirstTextBox2.Location = New System.Drawing.Point(80, 57)
        Me.FirstTextBox2.Name = "FirstTextBox2"
        Me.FirstTextBox2.Size = New System.Drawing.Size(233, 16)
        Me.FirstTextBox2.TabIndex = 76
        '
        'FirstLabel2
        '
        Me.FirstLabel2.Location = New System.Drawing.Point(16, 60)
        Me.FirstLabel2.Name = "FirstLabel2"
        Me.FirstLabel2.Size = New System.Drawing.Size(49, 17)
        Me.FirstLabel2.TabIndex = 79
        Me.FirstLabel2.Text = StringTable.GetString(-1176783816)
        '
        'FirstTextBox3
        '
        Me.FirstTextBox3.Location = New System.Drawing.Point(80, 90)
        Me.FirstTextBox3.Name = "FirstTextBox3"
        Me.FirstTextBox3.Size = New System.Drawing.Size(233, 16)
        Me.FirstTextBox3.TabIndex = 77
        '
        'FirstLabel3
        '
        Me.FirstLabel3.Location = New System.Drawing.Point(16, 93)
        Me.FirstLabel3.Name = "FirstLabel3"
        Me.FirstLabel3.Size = New System.Drawing.Size(49, 17)
        Me.FirstLabel3.TabIndex = 81
        Me.FirstLabel3.Text = StringTable.GetString(-1176789156)
        '
        'FirstTextBox4
        '
        Me.FirstTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FirstTextBox4.Location = New System.Drawing.Point(1056, 9)
        Me.FirstTextBox4.Name = "FirstTextBox4"
        Me.FirstTextBox4.Size = New System.Drawing.Size(89, 20)
        Me.FirstTextBox4.TabIndex = 0
        Me.FirstTextBox4.Visible = False
        '
        'FirstLabel4
        '
        Me.FirstLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FirstLabel4.Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstLabel4.Location = New System.Drawing.Point(959, 9)
        Me.FirstLabel4.Name = "FirstLabel4"
        Me.FirstLabel4.Size = New System.Drawing.Size(17, 17)
        Me.FirstLabel4.TabIndex = 4
        Me.FirstLabel4.Visible = False
        '
        'FirstLabel5
        '
        Me.FirstLabel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FirstLabel5.Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstLabel5.Location = New System.Drawing.Point(975, 9)
        Me.FirstLabel5.Name = "FirstLabel5"
        Me.FirstLabel5.Size = New System.Drawing.Size(17, 17)
        Me.FirstLabel5.TabIndex = 3
        Me.FirstLabel5.Visible = False
        '
        'FirstLabel6
        '
        Me.FirstLabel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FirstLabel6.Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstLabel6.Location = New System.Drawing.Point(991, 9)
        Me.FirstLabel6.Name = "FirstLabel6"
        Me.FirstLabel6.Size = New System.Drawing.Size(17, 17)
        Me.FirstLabel6.TabIndex = 2
        Me.FirstLabel6.Visible = False
        '
        'FirstLabel7
        '
        Me.FirstLabel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FirstLabel7.Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstLabel7.Location = New System.Drawing.Point(1007, 9)
        Me.FirstLabel7.Name = "FirstLabel7"
        Me.FirstLabel7.Size = New System.Drawing.Size(17, 17)
        Me.FirstLabel7.TabIndex = 1
        Me.FirstLabel7.Visible = False
        '
        'FirstPanel
        '
        Me.FirstPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.FirstPanel.Controls.Add(Me.FirstButton1)
        Me.FirstPanel.Controls.Add(Me.FirstButton2)
        Me.FirstPanel.Controls.Add(Me.FirstButton3)
        Me.FirstPanel.Controls.Add(Me.FirstCheckBox)
        Me.FirstPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FirstPanel.Location = New System.Drawing.Point(0, 1052)
        Me.FirstPanel.Name = "FirstPanel"
        Me.FirstPanel.Size = New System.Drawing.Size(1234, 69)
        Me.FirstPanel.TabIndex = 92
        '
        'FirstButton1
        '
        Me.FirstButton1.FlatAppearance.BorderSize = 0
        Me.FirstButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FirstButton1.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!)
        Me.FirstButton1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.FirstButton1.Image = Resources2.GetBitmap39()
        Me.FirstButton1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FirstButton1.Location = New System.Drawing.Point(322, 10)
        Me.FirstButton1.Name = "FirstButton1"
        Me.FirstButton1.Size = New System.Drawing.Size(150, 46)
        Me.FirstButton1.TabIndex = 123
        Me.FirstButton1.Text = StringTable.GetString(-1176785091)
        Me.FirstButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'FirstButton2
        '
        Me.FirstButton2.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.FirstButton2.FlatAppearance.BorderSize = 0
        Me.FirstButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FirstButton2.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstButton2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.FirstButton2.Image = Resources2.GetBitmap43()
        Me.FirstButton2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FirstButton2.Location = New System.Drawing.Point(10, 10)
        Me.FirstButton2.Name = "FirstButton2"
        Me.FirstButton2.Size = New System.Drawing.Size(150, 46)
        Me.FirstButton2.TabIndex = 68
        Me.FirstButton2.Text = StringTable.GetString(-1176783265)
        '
        'FirstButton3
        '
        Me.FirstButton3.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.FirstButton3.FlatAppearance.BorderSize = 0
        Me.FirstButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FirstButton3.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstButton3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.FirstButton3.Location = New System.Drawing.Point(166, 10)
        Me.FirstButton3.Name = "FirstButton3"
        Me.FirstButton3.Size = New System.Drawing.Size(150, 46)
        Me.FirstButton3.TabIndex = 67
        Me.FirstButton3.Text = StringTable.GetString(-1176783352)
        '
        'FirstCheckBox
        '
        Me.FirstCheckBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.FirstCheckBox.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstCheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.FirstCheckBox.Location = New System.Drawing.Point(716, 25)
        Me.FirstCheckBox.Name = "FirstCheckBox"
        Me.FirstCheckBox.Size = New System.Drawing.Size(145, 29)
        Me.FirstCheckBox.TabIndex = 65
        Me.FirstCheckBox.Text = StringTable.GetString(-1176782858)
        '
        'SecondGroupBox
        '
        Me.SecondGroupBox.Controls.Add(Me.SecondTextBox1)
        Me.SecondGroupBox.Controls.Add(Me.SecondLabel1)
        Me.SecondGroupBox.Controls.Add(Me.SecondTextBox2)
        Me.SecondGroupBox.Controls.Add(Me.SecondLabel2)
        Me.SecondGroupBox.Controls.Add(Me.SecondTextBox3)
        Me.SecondGroupBox.Controls.Add(Me.SecondLabel3)
        Me.SecondGroupBox.Controls.Add(Me.SecondTextBox4)
        Me.SecondGroupBox.Controls.Add(Me.SecondLabel4)
        Me.SecondGroupBox.Controls.Add(Me.SecondTextBox5)
        Me.SecondGroupBox.Controls.Add(Me.SecondLabel5)
        Me.SecondGroupBox.Controls.Add(Me.SecondTextBox6)
        Me.SecondGroupBox.Controls.Add(Me.SecondLabel6)
        Me.SecondGroupBox.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
        Me.SecondGroupBox.Location = New System.Drawing.Point(40, 176)
        Me.SecondGroupBox.Name = "SecondGroupBox"
        Me.SecondGroupBox.Size = New System.Drawing.Size(400, 258)
        Me.SecondGroupBox.TabIndex = 136
        Me.SecondGroupBox.Text = StringTable.GetString(-1176784207)
        '
        'SecondTextBox1
        '
        Me.SecondTextBox1.Location = New System.Drawing.Point(88, 43)
        Me.SecondTextBox1.Name = "SecondTextBox1"
        Me.SecondTextBox1.Size = New System.Drawing.Size(209, 16)
        Me.SecondTextBox1.TabIndex = 10
        '
        'SecondLabel1
        '
        Me.SecondLabel1.Location = New System.Drawing.Point(16, 45)
        Me.SecondLabel1.Name = "SecondLabel1"
        Me.SecondLabel1.Size = New System.Drawing.Size(65, 23)
        Me.SecondLabel1.TabIndex = 13
        Me.SecondLabel1.Text = StringTable.GetString(-1176785790)
        '
        'SecondTextBox2
        '
        Me.SecondTextBox2.Location = New System.Drawing.Point(88, 76)
        Me.SecondTextBox2.Name = "SecondTextBox2"
        Me.SecondTextBox2.Size = New System.Drawing.Size(209, 16)
        Me.SecondTextBox2.TabIndex = 9
        '
        'SecondLabel2
        '
        Me.SecondLabel2.Location = New System.Drawing.Point(16, 78)
        Me.SecondLabel2.Name = "SecondLabel2"
        Me.SecondLabel2.Size = New System.Drawing.Size(57, 23)
        Me.SecondLabel2.TabIndex = 14
        Me.SecondLabel2.Text = StringTable.GetString(-1176785773)
        '
        'SecondTextBox3
        '
        Me.SecondTextBox3.Location = New System.Drawing.Point(88, 109)
        Me.SecondTextBox3.Name = "SecondTextBox3"
        Me.SecondTextBox3.Size = New System.Drawing.Size(209, 16)
        Me.SecondTextBox3.TabIndex = 8
        '
        'SecondLabel3
        '
        Me.SecondLabel3.Location = New System.Drawing.Point(17, 111)
        Me.SecondLabel3.Name = "SecondLabel3"
        Me.SecondLabel3.Size = New System.Drawing.Size(57, 23)
        Me.SecondLabel3.TabIndex = 11
        Me.SecondLabel3.Text = StringTable.GetString(-1176785819)
        '
        'SecondTextBox4
        '
        Me.SecondTextBox4.Location = New System.Drawing.Point(88, 142)
        Me.SecondTextBox4.Name = "SecondTextBox4"
        Me.SecondTextBox4.Size = New System.Drawing.Size(209, 16)
        Me.SecondTextBox4.TabIndex = 7
        '
        'SecondLabel4
        '
        Me.SecondLabel4.Location = New System.Drawing.Point(16, 144)
        Me.SecondLabel4.Name = "SecondLabel4"
        Me.SecondLabel4.Size = New System.Drawing.Size(65, 23)
        Me.SecondLabel4.TabIndex = 12
        Me.SecondLabel4.Text = StringTable.GetString(-1176785802)
        '
        'SecondTextBox5
        '
        Me.SecondTextBox5.Location = New System.Drawing.Point(88, 175)
        Me.SecondTextBox5.Name = "SecondTextBox5"
        Me.SecondTextBox5.Size = New System.Drawing.Size(209, 16)
        Me.SecondTextBox5.TabIndex = 6
        '
        'SecondLabel5
        '
        Me.SecondLabel5.Location = New System.Drawing.Point(17, 177)
        Me.SecondLabel5.Name = "SecondLabel5"
        Me.SecondLabel5.Size = New System.Drawing.Size(41, 23)
        Me.SecondLabel5.TabIndex = 15
        Me.SecondLabel5.Text = StringTable.GetString(-1176785850)
        '
        'SecondTextBox6
        '
        Me.SecondTextBox6.Location = New System.Drawing.Point(88, 208)
        Me.SecondTextBox6.Name = "SecondTextBox6"
        Me.SecondTextBox6.Size = New System.Drawing.Size(209, 16)
        Me.SecondTextBox6.TabIndex = 6
        '
        'SecondLabel6
        '
        Me.SecondLabel6.Location = New System.Drawing.Point(17, 210)
        Me.SecondLabel6.Name = "SecondLabel6"
        Me.SecondLabel6.Size = New System.Drawing.Size(72, 23)
        Me.SecondLabel6.TabIndex = 15
        Me.SecondLabel6.Text = "SecondLabel6"
        '
        'ThirdGroupBox
        '
        Me.ThirdGroupBox.Controls.Add(Me.ThirdCheckBox1)
        Me.ThirdGroupBox.Controls.Add(Me.ThirdCheckBox2)
        Me.ThirdGroupBox.Controls.Add(Me.ThirdCheckBox3)
        Me.ThirdGroupBox.Controls.Add(Me.ThirdCheckBox4)
        Me.ThirdGroupBox.Controls.Add(Me.ThirdCheckBox5)
        Me.ThirdGroupBox.Controls.Add(Me.ThirdCheckBox6)
        Me.ThirdGroupBox.Controls.Add(Me.ThirdCheckBox7)
        Me.ThirdGroupBox.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
        Me.ThirdGroupBox.Location = New System.Drawing.Point(446, 184)
        Me.ThirdGroupBox.Name = "ThirdGroupBox"
        Me.ThirdGroupBox.Size = New System.Drawing.Size(400, 104)
        Me.ThirdGroupBox.TabIndex = 133
        Me.ThirdGroupBox.Text = StringTable.GetString(-1176784378)
        '
        'ThirdCheckBox1
        '
        Me.ThirdCheckBox1.Location = New System.Drawing.Point(16, 32)
        Me.ThirdCheckBox1.Name = "ThirdCheckBox1"
        Me.ThirdCheckBox1.Size = New System.Drawing.Size(90, 27)
        Me.ThirdCheckBox1.TabIndex = 51
        Me.ThirdCheckBox1.Text = StringTable.GetString(-1176783904)
        '
        'ThirdCheckBox2
        '
        Me.ThirdCheckBox2.Location = New System.Drawing.Point(112, 32)
        Me.ThirdCheckBox2.Name = "ThirdCheckBox2"
        Me.ThirdCheckBox2.Size = New System.Drawing.Size(73, 23)
        Me.ThirdCheckBox2.TabIndex = 49
        Me.ThirdCheckBox2.Text = StringTable.GetString(-1176783954)
        '
        'ThirdCheckBox3
        '
        Me.ThirdCheckBox3.Location = New System.Drawing.Point(208, 30)
        Me.ThirdCheckBox3.Name = "ThirdCheckBox3"
        Me.ThirdCheckBox3.Size = New System.Drawing.Size(89, 23)
        Me.ThirdCheckBox3.TabIndex = 50
        Me.ThirdCheckBox3.Text = StringTable.GetString(-1176783921)
        '
        'ThirdCheckBox4
        '
        Me.ThirdCheckBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ThirdCheckBox4.Location = New System.Drawing.Point(304, 29)
        Me.ThirdCheckBox4.Name = "ThirdCheckBox4"
        Me.ThirdCheckBox4.Size = New System.Drawing.Size(73, 23)
        Me.ThirdCheckBox4.TabIndex = 47
        Me.ThirdCheckBox4.Text = StringTable.GetString(-1176784018)
        '
        'ThirdCheckBox5
        '
        Me.ThirdCheckBox5.Location = New System.Drawing.Point(16, 63)
        Me.ThirdCheckBox5.Name = "ThirdCheckBox5"
        Me.ThirdCheckBox5.Size = New System.Drawing.Size(89, 23)
        Me.ThirdCheckBox5.TabIndex = 48
        Me.ThirdCheckBox5.Text = StringTable.GetString(-1176783988)
        '
        'ThirdCheckBox6
        '
        Me.ThirdCheckBox6.Location = New System.Drawing.Point(112, 63)
        Me.ThirdCheckBox6.Name = "ThirdCheckBox6"
        Me.ThirdCheckBox6.Size = New System.Drawing.Size(81, 23)
        Me.ThirdCheckBox6.TabIndex = 45
        Me.ThirdCheckBox6.Text = StringTable.GetString(-1176784084)
        '
        'ThirdCheckBox7
        '
        Me.ThirdCheckBox7.Location = New System.Drawing.Point(208, 63)
        Me.ThirdCheckBox7.Name = "ThirdCheckBox7"
        Me.ThirdCheckBox7.Size = New System.Drawing.Size(65, 23)
        Me.ThirdCheckBox7.TabIndex = 46
        Me.ThirdCheckBox7.Text = StringTable.GetString(-1176784053)
        '
        'FourthGroupBox
        '
        Me.FourthGroupBox.Controls.Add(Me.FourthCheckBox1)
        Me.FourthGroupBox.Controls.Add(Me.FourthCheckBox2)
        Me.FourthGroupBox.Controls.Add(Me.FourthCheckBox3)
        Me.FourthGroupBox.Controls.Add(Me.FourthCheckBox4)
        Me.FourthGroupBox.Controls.Add(Me.FourthCheckBox5)
        Me.FourthGroupBox.Controls.Add(Me.FourthCheckBox6)
        Me.FourthGroupBox.Controls.Add(Me.FourthCheckBox7)
        Me.FourthGroupBox.Controls.Add(Me.FourthCheckBox8)
        Me.FourthGroupBox.Controls.Add(Me.FourthCheckBox9)
        Me.FourthGroupBox.Controls.Add(Me.FourthCheckBox10)
        Me.FourthGroupBox.Controls.Add(Me.FourthCheckBox11)
        Me.FourthGroupBox.Controls.Add(Me.FourthCheckBox12)
        Me.FourthGroupBox.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
        Me.FourthGroupBox.Location = New System.Drawing.Point(446, 40)
        Me.FourthGroupBox.Name = "FourthGroupBox"
        Me.FourthGroupBox.Size = New System.Drawing.Size(400, 138)
        Me.FourthGroupBox.TabIndex = 132
        Me.FourthGroupBox.Text = StringTable.GetString(-1176784067)
        '
        'FourthCheckBox1
        '
        Me.FourthCheckBox1.FlatAppearance.BorderSize = 0
        Me.FourthCheckBox1.Location = New System.Drawing.Point(16, 32)
        Me.FourthCheckBox1.Name = "FourthCheckBox1"
        Me.FourthCheckBox1.Size = New System.Drawing.Size(90, 27)
        Me.FourthCheckBox1.TabIndex = 34
        Me.FourthCheckBox1.Text = StringTable.GetString(-1176793616)
        '
        'FourthCheckBox2
        '
        Me.FourthCheckBox2.FlatAppearance.BorderSize = 0
        Me.FourthCheckBox2.Location = New System.Drawing.Point(112, 32)
        Me.FourthCheckBox2.Name = "FourthCheckBox2"
        Me.FourthCheckBox2.Size = New System.Drawing.Size(90, 27)
        Me.FourthCheckBox2.TabIndex = 40
        Me.FourthCheckBox2.Text = StringTable.GetString(-1176793967)
        '
        'FourthCheckBox3
        '
        Me.FourthCheckBox3.FlatAppearance.BorderSize = 0
        Me.FourthCheckBox3.Location = New System.Drawing.Point(208, 32)
        Me.FourthCheckBox3.Name = "FourthCheckBox3"
        Me.FourthCheckBox3.Size = New System.Drawing.Size(90, 27)
        Me.FourthCheckBox3.TabIndex = 37
        Me.FourthCheckBox3.Text = StringTable.GetString(-1176794054)
        '
        'FourthCheckBox4
        '
        Me.FourthCheckBox4.FlatAppearance.BorderSize = 0
        Me.FourthCheckBox4.Location = New System.Drawing.Point(304, 32)
        Me.FourthCheckBox4.Name = "FourthCheckBox4"
        Me.FourthCheckBox4.Size = New System.Drawing.Size(90, 27)
        Me.FourthCheckBox4.TabIndex = 35
        Me.FourthCheckBox4.Text = StringTable.GetString(-1176793883)
        '
        'FourthCheckBox5
        '
        Me.FourthCheckBox5.FlatAppearance.BorderSize = 0
        Me.FourthCheckBox5.Location = New System.Drawing.Point(16, 63)
        Me.FourthCheckBox5.Name = "FourthCheckBox5"
        Me.FourthCheckBox5.Size = New System.Drawing.Size(90, 27)
        Me.FourthCheckBox5.TabIndex = 43
        Me.FourthCheckBox5.Text = StringTable.GetString(-1176793862)
        '
        'FourthCheckBox6
        '
        Me.FourthCheckBox6.FlatAppearance.BorderSize = 0
        Me.FourthCheckBox6.Location = New System.Drawing.Point(112, 63)
        Me.FourthCheckBox6.Name = "FourthCheckBox6"
        Me.FourthCheckBox6.Size = New System.Drawing.Size(90, 27)
        Me.FourthCheckBox6.TabIndex = 41
        Me.FourthCheckBox6.Text = StringTable.GetString(-1176793921)
        '
        'FourthCheckBox7
        '
        Me.FourthCheckBox7.FlatAppearance.BorderSize = 0
        Me.FourthCheckBox7.Location = New System.Drawing.Point(208, 63)
        Me.FourthCheckBox7.Name = "FourthCheckBox7"
        Me.FourthCheckBox7.Size = New System.Drawing.Size(90, 27)
        Me.FourthCheckBox7.TabIndex = 36
        Me.FourthCheckBox7.Text = StringTable.GetString(-1176794085)
        '
        'FourthCheckBox8
        '
        Me.FourthCheckBox8.FlatAppearance.BorderSize = 0
        Me.FourthCheckBox8.Location = New System.Drawing.Point(304, 63)
        Me.FourthCheckBox8.Name = "FourthCheckBox8"
        Me.FourthCheckBox8.Size = New System.Drawing.Size(90, 27)
        Me.FourthCheckBox8.TabIndex = 33
        Me.FourthCheckBox8.Text = StringTable.GetString(-1176793646)
        '
        'FourthCheckBox9
        '
        Me.FourthCheckBox9.FlatAppearance.BorderSize = 0
        Me.FourthCheckBox9.Location = New System.Drawing.Point(16, 96)
        Me.FourthCheckBox9.Name = "FourthCheckBox9"
        Me.FourthCheckBox9.Size = New System.Drawing.Size(90, 27)
        Me.FourthCheckBox9.TabIndex = 38
        Me.FourthCheckBox9.Text = StringTable.GetString(-1176794022)
        '
        'FourthCheckBox10
        '
        Me.FourthCheckBox10.FlatAppearance.BorderSize = 0
        Me.FourthCheckBox10.Location = New System.Drawing.Point(112, 96)
        Me.FourthCheckBox10.Name = "FourthCheckBox10"
        Me.FourthCheckBox10.Size = New System.Drawing.Size(90, 27)
        Me.FourthCheckBox10.TabIndex = 42
        Me.FourthCheckBox10.Text = StringTable.GetString(-1176793891)
        '
        'FourthCheckBox11
        '
        Me.FourthCheckBox11.FlatAppearance.BorderSize = 0
        Me.FourthCheckBox11.Location = New System.Drawing.Point(208, 96)
        Me.FourthCheckBox11.Name = "FourthCheckBox11"
        Me.FourthCheckBox11.Size = New System.Drawing.Size(90, 27)
        Me.FourthCheckBox11.TabIndex = 39
        Me.FourthCheckBox11.Text = StringTable.GetString(-1176793986)
        '
        'FourthCheckBox12
        '
        Me.FourthCheckBox12.FlatAppearance.BorderSize = 0
        Me.FourthCheckBox12.Location = New System.Drawing.Point(304, 96)
        Me.FourthCheckBox12.Name = "FourthCheckBox12"
        Me.FourthCheckBox12.Size = New System.Drawing.Size(90, 27)
        Me.FourthCheckBox12.TabIndex = 32
        Me.FourthCheckBox12.Text = StringTable.GetString(-1176793679)
        '
        'FifthGroupBox
        '
        Me.FifthGroupBox.Controls.Add(Me.FifthCheckBox1)
        Me.FifthGroupBox.Controls.Add(Me.FifthCheckBox2)
        Me.FifthGroupBox.Controls.Add(Me.FifthCheckBox3)
        Me.FifthGroupBox.Controls.Add(Me.FifthCheckBox4)
        Me.FifthGroupBox.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FifthGroupBox.Location = New System.Drawing.Point(446, 444)
        Me.FifthGroupBox.Name = "FifthGroupBox"
        Me.FifthGroupBox.Size = New System.Drawing.Size(400, 69)
        Me.FifthGroupBox.TabIndex = 131
        Me.FifthGroupBox.Text = StringTable.GetString(-1176793707)
        '
        'FifthCheckBox1
        '
        Me.FifthCheckBox1.Location = New System.Drawing.Point(16, 28)
        Me.FifthCheckBox1.Name = "FifthCheckBox1"
        Me.FifthCheckBox1.Size = New System.Drawing.Size(97, 20)
        Me.FifthCheckBox1.TabIndex = 70
        Me.FifthCheckBox1.Text = StringTable.GetString(-1176793731)
        '
        'FifthCheckBox2
        '
        Me.FifthCheckBox2.Location = New System.Drawing.Point(116, 28)
        Me.FifthCheckBox2.Name = "FifthCheckBox2"
        Me.FifthCheckBox2.Size = New System.Drawing.Size(89, 20)
        Me.FifthCheckBox2.TabIndex = 69
        Me.FifthCheckBox2.Text = StringTable.GetString(-1176793818)
        '
        'FifthCheckBox3
        '
        Me.FifthCheckBox3.Location = New System.Drawing.Point(208, 28)
        Me.FifthCheckBox3.Name = "FifthCheckBox3"
        Me.FifthCheckBox3.Size = New System.Drawing.Size(89, 20)
        Me.FifthCheckBox3.TabIndex = 68
        Me.FifthCheckBox3.Text = StringTable.GetString(-1176793855)
        '
        'FifthCheckBox4
        '
        Me.FifthCheckBox4.Location = New System.Drawing.Point(299, 28)
        Me.FifthCheckBox4.Name = "FifthCheckBox4"
        Me.FifthCheckBox4.Size = New System.Drawing.Size(97, 20)
        Me.FifthCheckBox4.TabIndex = 67
        Me.FifthCheckBox4.Text = StringTable.GetString(-1176793367)
        Me.FifthCheckBox4.Visible = False
        '
        'SixthGroupBox
        '
        Me.SixthGroupBox.Controls.Add(Me.SixthCheckBox1)
        Me.SixthGroupBox.Controls.Add(Me.SixthCheckBox2)
        Me.SixthGroupBox.Controls.Add(Me.SixthCheckBox3)
        Me.SixthGroupBox.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SixthGroupBox.Location = New System.Drawing.Point(446, 369)
        Me.SixthGroupBox.Name = "SixthGroupBox"
        Me.SixthGroupBox.Size = New System.Drawing.Size(400, 69)
        Me.SixthGroupBox.TabIndex = 130
        Me.SixthGroupBox.Text = StringTable.GetString(-1176793399)
        '
        'SixthCheckBox1
        '
        Me.SixthCheckBox1.Location = New System.Drawing.Point(16, 28)
        Me.SixthCheckBox1.Name = "SixthCheckBox1"
        Me.SixthCheckBox1.Size = New System.Drawing.Size(89, 20)
        Me.SixthCheckBox1.TabIndex = 59
        Me.SixthCheckBox1.Text = StringTable.GetString(-1176793423)
        '
        'SixthCheckBox2
        '
        Me.SixthCheckBox2.Location = New System.Drawing.Point(112, 28)
        Me.SixthCheckBox2.Name = "SixthCheckBox2"
        Me.SixthCheckBox2.Size = New System.Drawing.Size(73, 20)
        Me.SixthCheckBox2.TabIndex = 58
        Me.SixthCheckBox2.Text = StringTable.GetString(-1176793453)
        '
        'SixthCheckBox3
        '
        Me.SixthCheckBox3.Location = New System.Drawing.Point(192, 28)
        Me.SixthCheckBox3.Name = "SixthCheckBox3"
        Me.SixthCheckBox3.Size = New System.Drawing.Size(89, 20)
        Me.SixthCheckBox3.TabIndex = 57
        Me.SixthCheckBox3.Text = StringTable.GetString(-1176793482)
        '
        'SeventhGroupBox
        '
        Me.SeventhGroupBox.Controls.Add(Me.SeventhCheckBox1)
        Me.SeventhGroupBox.Controls.Add(Me.SeventhCheckBox2)
        Me.SeventhGroupBox.Controls.Add(Me.SeventhCheckBox3)
        Me.SeventhGroupBox.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeventhGroupBox.Location = New System.Drawing.Point(446, 294)
        Me.SeventhGroupBox.Name = "SeventhGroupBox"
        Me.SeventhGroupBox.Size = New System.Drawing.Size(400, 69)
        Me.SeventhGroupBox.TabIndex = 129
        Me.SeventhGroupBox.Text = StringTable.GetString(-1176793524)
        '
        'SeventhCheckBox1
        '
        Me.SeventhCheckBox1.Location = New System.Drawing.Point(16, 28)
        Me.SeventhCheckBox1.Name = "SeventhCheckBox1"
        Me.SeventhCheckBox1.Size = New System.Drawing.Size(89, 20)
        Me.SeventhCheckBox1.TabIndex = 55
        Me.SeventhCheckBox1.Text = StringTable.GetString(-1176793546)
        '
        'SeventhCheckBox2
        '
        Me.SeventhCheckBox2.Location = New System.Drawing.Point(112, 28)
        Me.SeventhCheckBox2.Name = "SeventhCheckBox2"
        Me.SeventhCheckBox2.Size = New System.Drawing.Size(73, 20)
        Me.SeventhCheckBox2.TabIndex = 54
        Me.SeventhCheckBox2.Text = StringTable.GetString(-1176793592)
        '
        'SeventhCheckBox3
        '
        Me.SeventhCheckBox3.Location = New System.Drawing.Point(192, 28)
        Me.SeventhCheckBox3.Name = "SeventhCheckBox3"
        Me.SeventhCheckBox3.Size = New System.Drawing.Size(89, 20)
        Me.SeventhCheckBox3.TabIndex = 53
        Me.SeventhCheckBox3.Text = StringTable.GetString(-1176793109)
        '
        'EighthGroupBox
        '
        Me.EighthGroupBox.Controls.Add(Me.EighthTextBox1)
        Me.EighthGroupBox.Controls.Add(Me.EighthLabel1)
        Me.EighthGroupBox.Controls.Add(Me.EighthTextBox2)
        Me.EighthGroupBox.Controls.Add(Me.EighthLabel2)
        Me.EighthGroupBox.Controls.Add(Me.EighthTextBox3)
        Me.EighthGroupBox.Controls.Add(Me.EighthLabel3)
        Me.EighthGroupBox.Controls.Add(Me.EighthTextBox4)
        Me.EighthGroupBox.Controls.Add(Me.EighthLabel4)
        Me.EighthGroupBox.Controls.Add(Me.EighthTextBox5)
        Me.EighthGroupBox.Controls.Add(Me.EighthLabel5)
        Me.EighthGroupBox.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
        Me.EighthGroupBox.Location = New System.Drawing.Point(852, 260)
        Me.EighthGroupBox.Name = "EighthGroupBox"
        Me.EighthGroupBox.Size = New System.Drawing.Size(330, 225)
        Me.EighthGroupBox.TabIndex = 136
        Me.EighthGroupBox.Text = StringTable.GetString(-1176784207)
        '
        'EighthTextBox1
        '
        Me.EighthTextBox1.Location = New System.Drawing.Point(88, 43)
        Me.EighthTextBox1.Name = "EighthTextBox1"
        Me.EighthTextBox1.Size = New System.Drawing.Size(209, 16)
        Me.EighthTextBox1.TabIndex = 10
        '
        'EighthLabel1
        '
        Me.EighthLabel1.Location = New System.Drawing.Point(16, 45)
        Me.EighthLabel1.Name = "EighthLabel1"
        Me.EighthLabel1.Size = New System.Drawing.Size(65, 23)
        Me.EighthLabel1.TabIndex = 13
        Me.EighthLabel1.Text = StringTable.GetString(-1176785790)
        '
        'EighthTextBox2
        '
        Me.EighthTextBox2.Location = New System.Drawing.Point(88, 76)
        Me.EighthTextBox2.Name = "EighthTextBox2"
        Me.EighthTextBox2.Size = New System.Drawing.Size(209, 16)
        Me.EighthTextBox2.TabIndex = 9
        '
        'EighthLabel2
        '
        Me.EighthLabel2.Location = New System.Drawing.Point(16, 78)
        Me.EighthLabel2.Name = "EighthLabel2"
        Me.EighthLabel2.Size = New System.Drawing.Size(57, 23)
        Me.EighthLabel2.TabIndex = 14
        Me.EighthLabel2.Text = StringTable.GetString(-1176785773)
        '
        'EighthTextBox3
        '
        Me.EighthTextBox3.Location = New System.Drawing.Point(88, 109)
        Me.EighthTextBox3.Name = "EighthTextBox3"
        Me.EighthTextBox3.Size = New System.Drawing.Size(209, 16)
        Me.EighthTextBox3.TabIndex = 8
        '
        'EighthLabel3
        '
        Me.EighthLabel3.Location = New System.Drawing.Point(17, 111)
        Me.EighthLabel3.Name = "EighthLabel3"
        Me.EighthLabel3.Size = New System.Drawing.Size(57, 23)
        Me.EighthLabel3.TabIndex = 11
        Me.EighthLabel3.Text = StringTable.GetString(-1176785819)
        '
        'EighthTextBox4
        '
        Me.EighthTextBox4.Location = New System.Drawing.Point(88, 142)
        Me.EighthTextBox4.Name = "EighthTextBox4"
        Me.EighthTextBox4.Size = New System.Drawing.Size(209, 16)
        Me.EighthTextBox4.TabIndex = 7
        '
        'EighthLabel4
        '
        Me.EighthLabel4.Location = New System.Drawing.Point(16, 144)
        Me.EighthLabel4.Name = "EighthLabel4"
        Me.EighthLabel4.Size = New System.Drawing.Size(65, 23)
        Me.EighthLabel4.TabIndex = 12
        Me.EighthLabel4.Text = StringTable.GetString(-1176785802)
        '
        'EighthTextBox5
        '
        Me.EighthTextBox5.Location = New System.Drawing.Point(88, 175)
        Me.EighthTextBox5.Name = "EighthTextBox5"
        Me.EighthTextBox5.Size = New System.Drawing.Size(209, 16)
        Me.EighthTextBox5.TabIndex = 6
        '
        'EighthLabel5
        '
        Me.EighthLabel5.Location = New System.Drawing.Point(17, 177)
        Me.EighthLabel5.Name = "EighthLabel5"
        Me.EighthLabel5.Size = New System.Drawing.Size(41, 23)
        Me.EighthLabel5.TabIndex = 15
        Me.EighthLabel5.Text = StringTable.GetString(-1176785850)
        '
        'NinthGroupBox
        '
        Me.NinthGroupBox.Controls.Add(Me.NinthComboBox1)
        Me.NinthGroupBox.Controls.Add(Me.NinthLabel1)
        Me.NinthGroupBox.Controls.Add(Me.NinthComboBox2)
        Me.NinthGroupBox.Controls.Add(Me.NinthLabel2)
        Me.NinthGroupBox.Controls.Add(Me.NinthComboBox3)
        Me.NinthGroupBox.Controls.Add(Me.NinthLabel3)
        Me.NinthGroupBox.Controls.Add(Me.NinthComboBox4)
        Me.NinthGroupBox.Controls.Add(Me.NinthLabel4)
        Me.NinthGroupBox.Controls.Add(Me.NinthComboBox5)
        Me.NinthGroupBox.Controls.Add(Me.NinthLabel5)
        Me.NinthGroupBox.Controls.Add(Me.NinthButton1)
        Me.NinthGroupBox.Controls.Add(Me.NinthButton2)
        Me.NinthGroupBox.Controls.Add(Me.NinthButton3)
        Me.NinthGroupBox.Controls.Add(Me.NinthButton4)
        Me.NinthGroupBox.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
        Me.NinthGroupBox.Location = New System.Drawing.Point(852, 40)
        Me.NinthGroupBox.Name = "NinthGroupBox"
        Me.NinthGroupBox.Size = New System.Drawing.Size(330, 214)
        Me.NinthGroupBox.TabIndex = 135
        Me.NinthGroupBox.Text = StringTable.GetString(-1176794973)
        '
        'NinthComboBox1
        '
        Me.NinthComboBox1.Location = New System.Drawing.Point(88, 32)
        Me.NinthComboBox1.Name = "NinthComboBox1"
        Me.NinthComboBox1.Size = New System.Drawing.Size(137, 23)
        Me.NinthComboBox1.TabIndex = 22
        '
        'NinthLabel1
        '
        Me.NinthLabel1.Location = New System.Drawing.Point(16, 36)
        Me.NinthLabel1.Name = "NinthLabel1"
        Me.NinthLabel1.Size = New System.Drawing.Size(65, 23)
        Me.NinthLabel1.TabIndex = 28
        Me.NinthLabel1.Text = StringTable.GetString(-1176785790)
        '
        'NinthComboBox2
        '
        Me.NinthComboBox2.Location = New System.Drawing.Point(88, 65)
        Me.NinthComboBox2.Name = "NinthComboBox2"
        Me.NinthComboBox2.Size = New System.Drawing.Size(137, 23)
        Me.NinthComboBox2.TabIndex = 24
        '
        'NinthLabel2
        '
        Me.NinthLabel2.Location = New System.Drawing.Point(16, 69)
        Me.NinthLabel2.Name = "NinthLabel2"
        Me.NinthLabel2.Size = New System.Drawing.Size(57, 23)
        Me.NinthLabel2.TabIndex = 29
        Me.NinthLabel2.Text = StringTable.GetString(-1176785773)
        '
        'NinthComboBox3
        '
        Me.NinthComboBox3.Location = New System.Drawing.Point(88, 98)
        Me.NinthComboBox3.Name = "NinthComboBox3"
        Me.NinthComboBox3.Size = New System.Drawing.Size(137, 23)
        Me.NinthComboBox3.TabIndex = 21
        '
        'NinthLabel3
        '
        Me.NinthLabel3.Location = New System.Drawing.Point(16, 103)
        Me.NinthLabel3.Name = "NinthLabel3"
        Me.NinthLabel3.Size = New System.Drawing.Size(57, 23)
        Me.NinthLabel3.TabIndex = 26
        Me.NinthLabel3.Text = StringTable.GetString(-1176785819)
        '
        'NinthComboBox4
        '
        Me.NinthComboBox4.Location = New System.Drawing.Point(88, 131)
        Me.NinthComboBox4.Name = "NinthComboBox4"
        Me.NinthComboBox4.Size = New System.Drawing.Size(137, 23)
        Me.NinthComboBox4.TabIndex = 23
        '
        'NinthLabel4
        '
        Me.NinthLabel4.Location = New System.Drawing.Point(17, 136)
        Me.NinthLabel4.Name = "NinthLabel4"
        Me.NinthLabel4.Size = New System.Drawing.Size(65, 23)
        Me.NinthLabel4.TabIndex = 27
        Me.NinthLabel4.Text = StringTable.GetString(-1176785802)
        '
        'NinthComboBox5
        '
        Me.NinthComboBox5.Location = New System.Drawing.Point(88, 164)
        Me.NinthComboBox5.Name = "NinthComboBox5"
        Me.NinthComboBox5.Size = New System.Drawing.Size(137, 23)
        Me.NinthComboBox5.TabIndex = 25
        '
        'NinthLabel5
        '
        Me.NinthLabel5.Location = New System.Drawing.Point(17, 166)
        Me.NinthLabel5.Name = "NinthLabel5"
        Me.NinthLabel5.Size = New System.Drawing.Size(41, 23)
        Me.NinthLabel5.TabIndex = 30
        Me.NinthLabel5.Text = StringTable.GetString(-1176785850)
        '
        'NinthButton1
        '
        Me.NinthButton1.FlatAppearance.BorderSize = 0
        Me.NinthButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NinthButton1.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NinthButton1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.NinthButton1.Location = New System.Drawing.Point(243, 27)
        Me.NinthButton1.Name = "NinthButton1"
        Me.NinthButton1.Size = New System.Drawing.Size(80, 29)
        Me.NinthButton1.TabIndex = 20
        Me.NinthButton1.Text = StringTable.GetString(-1176783595)
        '
        'NinthButton2
        '
        Me.NinthButton2.FlatAppearance.BorderSize = 0
        Me.NinthButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NinthButton2.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NinthButton2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.NinthButton2.Location = New System.Drawing.Point(243, 61)
        Me.NinthButton2.Name = "NinthButton2"
        Me.NinthButton2.Size = New System.Drawing.Size(80, 29)
        Me.NinthButton2.TabIndex = 19
        Me.NinthButton2.Text = StringTable.GetString(-1176783595)
        '
        'NinthButton3
        '
        Me.NinthButton3.FlatAppearance.BorderSize = 0
        Me.NinthButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NinthButton3.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NinthButton3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.NinthButton3.Location = New System.Drawing.Point(243, 126)
        Me.NinthButton3.Name = "NinthButton3"
        Me.NinthButton3.Size = New System.Drawing.Size(80, 29)
        Me.NinthButton3.TabIndex = 18
        Me.NinthButton3.Text = StringTable.GetString(-1176783595)
        '
        'NinthButton4
        '
        Me.NinthButton4.FlatAppearance.BorderSize = 0
        Me.NinthButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NinthButton4.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NinthButton4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.NinthButton4.Location = New System.Drawing.Point(243, 159)
        Me.NinthButton4.Name = "NinthButton4"
        Me.NinthButton4.Size = New System.Drawing.Size(80, 29)
        Me.NinthButton4.TabIndex = 17
        Me.NinthButton4.Text = StringTable.GetString(-1176783595)
        '
        'TenthGroupBox
        '
        Me.TenthGroupBox.Controls.Add(Me.TenthCheckBox1)
        Me.TenthGroupBox.Controls.Add(Me.TenthCheckBox2)
        Me.TenthGroupBox.Controls.Add(Me.TenthTextBox1)
        Me.TenthGroupBox.Controls.Add(Me.TenthLabel1)
        Me.TenthGroupBox.Controls.Add(Me.TenthTextBox2)
        Me.TenthGroupBox.Controls.Add(Me.TenthLabel2)
        Me.TenthGroupBox.Controls.Add(Me.TenthTextBox3)
        Me.TenthGroupBox.Controls.Add(Me.TenthLabel3)
        Me.TenthGroupBox.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TenthGroupBox.Location = New System.Drawing.Point(40, 440)
        Me.TenthGroupBox.Name = "TenthGroupBox"
        Me.TenthGroupBox.Size = New System.Drawing.Size(400, 148)
        Me.TenthGroupBox.TabIndex = 137
        Me.TenthGroupBox.Text = StringTable.GetString(-1176793091)
        '
        'TenthCheckBox1
        '
        Me.TenthCheckBox1.Location = New System.Drawing.Point(16, 23)
        Me.TenthCheckBox1.Name = "TenthCheckBox1"
        Me.TenthCheckBox1.Size = New System.Drawing.Size(120, 20)
        Me.TenthCheckBox1.TabIndex = 94
        Me.TenthCheckBox1.Text = StringTable.GetString(-1176793202)
        '
        'TenthCheckBox2
        '
        Me.TenthCheckBox2.Location = New System.Drawing.Point(142, 23)
        Me.TenthCheckBox2.Name = "TenthCheckBox2"
        Me.TenthCheckBox2.Size = New System.Drawing.Size(181, 20)
        Me.TenthCheckBox2.TabIndex = 95
        Me.TenthCheckBox2.Text = StringTable.GetString(-1176794981)
        '
        'TenthTextBox1
        '
        Me.TenthTextBox1.Location = New System.Drawing.Point(130, 50)
        Me.TenthTextBox1.Name = "TenthTextBox1"
        Me.TenthTextBox1.Size = New System.Drawing.Size(233, 16)
        Me.TenthTextBox1.TabIndex = 78
        '
        'TenthLabel1
        '
        Me.TenthLabel1.Location = New System.Drawing.Point(16, 53)
        Me.TenthLabel1.Name = "TenthLabel1"
        Me.TenthLabel1.Size = New System.Drawing.Size(110, 21)
        Me.TenthLabel1.TabIndex = 80
        Me.TenthLabel1.Text = "TenthLabel1"
        '
        'TenthTextBox2
        '
        Me.TenthTextBox2.Location = New System.Drawing.Point(130, 83)
        Me.TenthTextBox2.Name = "TenthTextBox2"
        Me.TenthTextBox2.Size = New System.Drawing.Size(233, 16)
        Me.TenthTextBox2.TabIndex = 78
        '
        'TenthLabel2
        '
        Me.TenthLabel2.Location = New System.Drawing.Point(16, 86)
        Me.TenthLabel2.Name = "TenthLabel2"
        Me.TenthLabel2.Size = New System.Drawing.Size(110, 21)
        Me.TenthLabel2.TabIndex = 80
        Me.TenthLabel2.Text = "TenthLabel2"
        '
        'TenthTextBox3
        '
        Me.TenthTextBox3.Location = New System.Drawing.Point(130, 116)
        Me.TenthTextBox3.Name = "TenthTextBox3"
        Me.TenthTextBox3.Size = New System.Drawing.Size(233, 16)
        Me.TenthTextBox3.TabIndex = 78
        '
        'TenthLabel3
        '
        Me.TenthLabel3.Location = New System.Drawing.Point(16, 119)
        Me.TenthLabel3.Name = "TenthLabel3"
        Me.TenthLabel3.Size = New System.Drawing.Size(110, 21)
        Me.TenthLabel3.TabIndex = 80
        Me.TenthLabel3.Text = "TenthLabel3"
        '
        'MainPanel
        '
        Me.MainPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.MainPanel.Controls.Add(Me.ConfirmButton)
        Me.MainPanel.Controls.Add(Me.CancelButton)
        Me.MainPanel.Controls.Add(Me.ResetButton)
        Me.MainPanel.Controls.Add(Me.OptionCheckBox01)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MainPanel.Location = New System.Drawing.Point(0, 1121)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(1234, 69)
        Me.MainPanel.TabIndex = 92
        '
        'ConfirmButton
        '
        Me.ConfirmButton.FlatAppearance.BorderSize = 0
        Me.ConfirmButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ConfirmButton.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!)
        Me.ConfirmButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ConfirmButton.Image = Resources2.GetBitmap39()
        Me.ConfirmButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ConfirmButton.Location = New System.Drawing.Point(322, 10)
        Me.ConfirmButton.Name = "ConfirmButton"
        Me.ConfirmButton.Size = New System.Drawing.Size(150, 46)
        Me.ConfirmButton.TabIndex = 123
        Me.ConfirmButton.Text = StringTable.GetString(-1176785091)
        Me.ConfirmButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.CancelButton.FlatAppearance.BorderSize = 0
        Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CancelButton.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.CancelButton.Image = Resources2.GetBitmap43()
        Me.CancelButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CancelButton.Location = New System.Drawing.Point(10, 10)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(150, 46)
        Me.CancelButton.TabIndex = 68
        Me.CancelButton.Text = StringTable.GetString(-1176783265)
        '
        'ResetButton
        '
        Me.ResetButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.ResetButton.FlatAppearance.BorderSize = 0
        Me.ResetButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResetButton.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ResetButton.Location = New System.Drawing.Point(166, 10)
        Me.ResetButton.Name = "ResetButton"
        Me.ResetButton.Size = New System.Drawing.Size(150, 46)
        Me.ResetButton.TabIndex = 67
        Me.ResetButton.Text = StringTable.GetString(-1176783352)
        '
        'OptionCheckBox01
        '
        Me.OptionCheckBox01.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.OptionCheckBox01.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.OptionCheckBox01.Location = New System.Drawing.Point(716, 25)
        Me.OptionCheckBox01.Name = "OptionCheckBox01"
        Me.OptionCheckBox01.Size = New System.Drawing.Size(145, 29)
        Me.OptionCheckBox01.TabIndex = 65
        Me.OptionCheckBox01.Text = StringTable.GetString(-1176782858)
        '
        'OptionGroup01
        '
        Me.OptionGroup01.Controls.Add(Me.InputTextBox01)
        Me.OptionGroup01.Controls.Add(Me.CaptionLabel01)
        Me.OptionGroup01.Controls.Add(Me.InputTextBox02)
        Me.OptionGroup01.Controls.Add(Me.CaptionLabel02)
        Me.OptionGroup01.Controls.Add(Me.InputTextBox03)
        Me.OptionGroup01.Controls.Add(Me.CaptionLabel03)
        Me.OptionGroup01.Controls.Add(Me.InputTextBox04)
        Me.OptionGroup01.Controls.Add(Me.CaptionLabel05)
        Me.OptionGroup01.Controls.Add(Me.InputTextBox05)
        Me.OptionGroup01.Controls.Add(Me.CaptionLabel06)
        Me.OptionGroup01.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
        Me.OptionGroup01.Location = New System.Drawing.Point(852, 600)
        Me.OptionGroup01.Name = "OptionGroup01"
        Me.OptionGroup01.Size = New System.Drawing.Size(330, 225)
        Me.OptionGroup01.TabIndex = 136
        Me.OptionGroup01.Text = StringTable.GetString(-1176784207)
        '
        'InputTextBox01
        '
        Me.InputTextBox01.Location = New System.Drawing.Point(88, 43)
        Me.InputTextBox01.Name = "InputTextBox01"
        Me.InputTextBox01.Size = New System.Drawing.Size(209, 16)
        Me.InputTextBox01.TabIndex = 10
        '
        'CaptionLabel01
        '
        Me.CaptionLabel01.Location = New System.Drawing.Point(16, 45)
        Me.CaptionLabel01.Name = "CaptionLabel01"
        Me.CaptionLabel01.Size = New System.Drawing.Size(65, 23)
        Me.CaptionLabel01.TabIndex = 13
        Me.CaptionLabel01.Text = StringTable.GetString(-1176785790)
        '
        'InputTextBox02
        '
        Me.InputTextBox02.Location = New System.Drawing.Point(88, 76)
        Me.InputTextBox02.Name = "InputTextBox02"
        Me.InputTextBox02.Size = New System.Drawing.Size(209, 16)
        Me.InputTextBox02.TabIndex = 9
        '
        'CaptionLabel02
        '
        Me.CaptionLabel02.Location = New System.Drawing.Point(16, 78)
        Me.CaptionLabel02.Name = "CaptionLabel02"
        Me.CaptionLabel02.Size = New System.Drawing.Size(57, 23)
        Me.CaptionLabel02.TabIndex = 14
        Me.CaptionLabel02.Text = StringTable.GetString(-1176785773)
        '
        'InputTextBox03
        '
        Me.InputTextBox03.Location = New System.Drawing.Point(88, 109)
        Me.InputTextBox03.Name = "InputTextBox03"
        Me.InputTextBox03.Size = New System.Drawing.Size(209, 16)
        Me.InputTextBox03.TabIndex = 8
        '
        'CaptionLabel03
        '
        Me.CaptionLabel03.Location = New System.Drawing.Point(17, 111)
        Me.CaptionLabel03.Name = "CaptionLabel03"
        Me.CaptionLabel03.Size = New System.Drawing.Size(57, 23)
        Me.CaptionLabel03.TabIndex = 11
        Me.CaptionLabel03.Text = StringTable.GetString(-1176785819)
        '
        'InputTextBox04
        '
        Me.InputTextBox04.Location = New System.Drawing.Point(88, 142)
        Me.InputTextBox04.Name = "InputTextBox04"
        Me.InputTextBox04.Size = New System.Drawing.Size(209, 16)
        Me.InputTextBox04.TabIndex = 7
        '
        'CaptionLabel05
        '
        Me.CaptionLabel05.Location = New System.Drawing.Point(16, 144)
        Me.CaptionLabel05.Name = "CaptionLabel05"
        Me.CaptionLabel05.Size = New System.Drawing.Size(65, 23)
        Me.CaptionLabel05.TabIndex = 12
        Me.CaptionLabel05.Text = StringTable.GetString(-1176785802)
        '
        'InputTextBox05
        '
        Me.InputTextBox05.Location = New System.Drawing.Point(88, 175)
        Me.InputTextBox05.Name = "InputTextBox05"
        Me.InputTextBox05.Size = New System.Drawing.Size(209, 16)
        Me.InputTextBox05.TabIndex = 6
        '
        'CaptionLabel06
        '
        Me.CaptionLabel06.Location = New System.Drawing.Point(17, 177)
        Me.CaptionLabel06.Name = "CaptionLabel06"
        Me.CaptionLabel06.Size = New System.Drawing.Size(41, 23)
        Me.CaptionLabel06.TabIndex = 15
        Me.CaptionLabel06.Text = StringTable.GetString(-1176785850)
        '
        'OptionGroup02
        '
        Me.OptionGroup02.Controls.Add(Me.OptionCheckBox02)
        Me.OptionGroup02.Controls.Add(Me.OptionCheckBox03)
        Me.OptionGroup02.Controls.Add(Me.OptionCheckBox04)
        Me.OptionGroup02.Controls.Add(Me.OptionCheckBox05)
        Me.OptionGroup02.Controls.Add(Me.OptionCheckBox06)
        Me.OptionGroup02.Controls.Add(Me.OptionCheckBox07)
        Me.OptionGroup02.Controls.Add(Me.OptionCheckBox08)
        Me.OptionGroup02.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
        Me.OptionGroup02.Location = New System.Drawing.Point(446, 600)
        Me.OptionGroup02.Name = "OptionGroup02"
        Me.OptionGroup02.Size = New System.Drawing.Size(400, 104)
        Me.OptionGroup02.TabIndex = 133
        Me.OptionGroup02.Text = StringTable.GetString(-1176784378)
        '
        'OptionCheckBox02
        '
        Me.OptionCheckBox02.Location = New System.Drawing.Point(16, 32)
        Me.OptionCheckBox02.Name = "OptionCheckBox02"
        Me.OptionCheckBox02.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox02.TabIndex = 51
        Me.OptionCheckBox02.Text = StringTable.GetString(-1176783904)
        '
        'OptionCheckBox03
        '
        Me.OptionCheckBox03.Location = New System.Drawing.Point(112, 32)
        Me.OptionCheckBox03.Name = "OptionCheckBox03"
        Me.OptionCheckBox03.Size = New System.Drawing.Size(73, 23)
        Me.OptionCheckBox03.TabIndex = 49
        Me.OptionCheckBox03.Text = StringTable.GetString(-1176783954)
        '
        'OptionCheckBox04
        '
        Me.OptionCheckBox04.Location = New System.Drawing.Point(208, 30)
        Me.OptionCheckBox04.Name = "OptionCheckBox04"
        Me.OptionCheckBox04.Size = New System.Drawing.Size(89, 23)
        Me.OptionCheckBox04.TabIndex = 50
        Me.OptionCheckBox04.Text = StringTable.GetString(-1176783921)
        '
        'OptionCheckBox05
        '
        Me.OptionCheckBox05.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptionCheckBox05.Location = New System.Drawing.Point(304, 29)
        Me.OptionCheckBox05.Name = "OptionCheckBox05"
        Me.OptionCheckBox05.Size = New System.Drawing.Size(73, 23)
        Me.OptionCheckBox05.TabIndex = 47
        Me.OptionCheckBox05.Text = StringTable.GetString(-1176784018)
        '
        'OptionCheckBox06
        '
        Me.OptionCheckBox06.Location = New System.Drawing.Point(16, 63)
        Me.OptionCheckBox06.Name = "OptionCheckBox06"
        Me.OptionCheckBox06.Size = New System.Drawing.Size(89, 23)
        Me.OptionCheckBox06.TabIndex = 48
        Me.OptionCheckBox06.Text = StringTable.GetString(-1176783988)
        '
        'OptionCheckBox07
        '
        Me.OptionCheckBox07.Location = New System.Drawing.Point(112, 63)
        Me.OptionCheckBox07.Name = "OptionCheckBox07"
        Me.OptionCheckBox07.Size = New System.Drawing.Size(81, 23)
        Me.OptionCheckBox07.TabIndex = 45
        Me.OptionCheckBox07.Text = StringTable.GetString(-1176784084)
        '
        'OptionCheckBox08
        '
        Me.OptionCheckBox08.Location = New System.Drawing.Point(208, 63)
        Me.OptionCheckBox08.Name = "OptionCheckBox08"
        Me.OptionCheckBox08.Size = New System.Drawing.Size(65, 23)
        Me.OptionCheckBox08.TabIndex = 46
        Me.OptionCheckBox08.Text = StringTable.GetString(-1176784053)
        '
        'OptionGroup03
        '
        Me.OptionGroup03.Controls.Add(Me.OptionCheckBox09)
        Me.OptionGroup03.Controls.Add(Me.OptionCheckBox11)
        Me.OptionGroup03.Controls.Add(Me.OptionCheckBox12)
        Me.OptionGroup03.Controls.Add(Me.OptionCheckBox13)
        Me.OptionGroup03.Controls.Add(Me.OptionCheckBox14)
        Me.OptionGroup03.Controls.Add(Me.OptionCheckBox15)
        Me.OptionGroup03.Controls.Add(Me.OptionCheckBox16)
        Me.OptionGroup03.Controls.Add(Me.OptionCheckBox17)
        Me.OptionGroup03.Controls.Add(Me.OptionCheckBox18)
        Me.OptionGroup03.Controls.Add(Me.OptionCheckBox19)
        Me.OptionGroup03.Controls.Add(Me.OptionCheckBox20)
        Me.OptionGroup03.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
        Me.OptionGroup03.Location = New System.Drawing.Point(40, 600)
        Me.OptionGroup03.Name = "OptionGroup03"
        Me.OptionGroup03.Size = New System.Drawing.Size(400, 138)
        Me.OptionGroup03.TabIndex = 132
        Me.OptionGroup03.Text = StringTable.GetString(-1176784067)
        '
        'OptionCheckBox09
        '
        Me.OptionCheckBox09.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox09.Location = New System.Drawing.Point(16, 32)
        Me.OptionCheckBox09.Name = "OptionCheckBox09"
        Me.OptionCheckBox09.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox09.TabIndex = 34
        Me.OptionCheckBox09.Text = StringTable.GetString(-1176793616)
        '
        'OptionCheckBox11
        '
        Me.OptionCheckBox11.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox11.Location = New System.Drawing.Point(112, 32)
        Me.OptionCheckBox11.Name = "OptionCheckBox11"
        Me.OptionCheckBox11.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox11.TabIndex = 40
        Me.OptionCheckBox11.Text = StringTable.GetString(-1176793967)
        '
        'OptionCheckBox12
        '
        Me.OptionCheckBox12.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox12.Location = New System.Drawing.Point(208, 32)
        Me.OptionCheckBox12.Name = "OptionCheckBox12"
        Me.OptionCheckBox12.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox12.TabIndex = 37
        Me.OptionCheckBox12.Text = StringTable.GetString(-1176794054)
        '
        'OptionCheckBox13
        '
        Me.OptionCheckBox13.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox13.Location = New System.Drawing.Point(304, 32)
        Me.OptionCheckBox13.Name = "OptionCheckBox13"
        Me.OptionCheckBox13.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox13.TabIndex = 35
        Me.OptionCheckBox13.Text = StringTable.GetString(-1176793883)
        '
        'OptionCheckBox14
        '
        Me.OptionCheckBox14.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox14.Location = New System.Drawing.Point(16, 63)
        Me.OptionCheckBox14.Name = "OptionCheckBox14"
        Me.OptionCheckBox14.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox14.TabIndex = 43
        Me.OptionCheckBox14.Text = StringTable.GetString(-1176793862)
        '
        'OptionCheckBox15
        '
        Me.OptionCheckBox15.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox15.Location = New System.Drawing.Point(112, 63)
        Me.OptionCheckBox15.Name = "OptionCheckBox15"
        Me.OptionCheckBox15.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox15.TabIndex = 41
        Me.OptionCheckBox15.Text = StringTable.GetString(-1176793921)
        '
        'OptionCheckBox16
        '
        Me.OptionCheckBox16.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox16.Location = New System.Drawing.Point(208, 63)
        Me.OptionCheckBox16.Name = "OptionCheckBox16"
        Me.OptionCheckBox16.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox16.TabIndex = 36
        Me.OptionCheckBox16.Text = StringTable.GetString(-1176794085)
        '
        'OptionCheckBox17
        '
        Me.OptionCheckBox17.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox17.Location = New System.Drawing.Point(304, 63)
        Me.OptionCheckBox17.Name = "OptionCheckBox17"
        Me.OptionCheckBox17.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox17.TabIndex = 33
        Me.OptionCheckBox17.Text = StringTable.GetString(-1176793646)
        '
        'OptionCheckBox18
        '
        Me.OptionCheckBox18.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox18.Location = New System.Drawing.Point(16, 96)
        Me.OptionCheckBox18.Name = "OptionCheckBox18"
        Me.OptionCheckBox18.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox18.TabIndex = 38
        Me.OptionCheckBox18.Text = StringTable.GetString(-1176794022)
        '
        'OptionCheckBox19
        '
        Me.OptionCheckBox19.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox19.Location = New System.Drawing.Point(112, 96)
        Me.OptionCheckBox19.Name = "OptionCheckBox19"
        Me.OptionCheckBox19.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox19.TabIndex = 42
        Me.OptionCheckBox19.Text = StringTable.GetString(-1176793891)
        '
        'OptionCheckBox20
        '
        Me.OptionCheckBox20.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox20.Location = New System.Drawing.Point(208, 96)
        Me.OptionCheckBox20.Name = "OptionCheckBox20"
        Me.OptionCheckBox20.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox20.TabIndex = 39
        Me.OptionCheckBox20.Text = StringTable.GetString(-1176793986)
        '
        'OptionGroup04
        '
        Me.OptionGroup04.Controls.Add(Me.OptionCheckBox21)
        Me.OptionGroup04.Controls.Add(Me.OptionCheckBox22)
        Me.OptionGroup04.Controls.Add(Me.OptionCheckBox23)
        Me.OptionGroup04.Controls.Add(Me.OptionCheckBox24)
        Me.OptionGroup04.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionGroup04.Location = New System.Drawing.Point(40, 744)
        Me.OptionGroup04.Name = "OptionGroup04"
        Me.OptionGroup04.Size = New System.Drawing.Size(400, 69)
        Me.OptionGroup04.TabIndex = 131
        Me.OptionGroup04.Text = StringTable.GetString(-1176793707)
        '
        'OptionCheckBox21
        '
        Me.OptionCheckBox21.Location = New System.Drawing.Point(16, 28)
        Me.OptionCheckBox21.Name = "OptionCheckBox21"
        Me.OptionCheckBox21.Size = New System.Drawing.Size(97, 20)
        Me.OptionCheckBox21.TabIndex = 70
        Me.OptionCheckBox21.Text = StringTable.GetString(-1176793731)
        '
        'OptionCheckBox22
        '
        Me.OptionCheckBox22.Location = New System.Drawing.Point(116, 28)
        Me.OptionCheckBox22.Name = "OptionCheckBox22"
        Me.OptionCheckBox22.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheckBox22.TabIndex = 69
        Me.OptionCheckBox22.Text = StringTable.GetString(-1176793818)
        '
        'OptionCheckBox23
        '
        Me.OptionCheckBox23.Location = New System.Drawing.Point(208, 28)
        Me.OptionCheckBox23.Name = "OptionCheckBox23"
        Me.OptionCheckBox23.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheckBox23.TabIndex = 68
        Me.OptionCheckBox23.Text = StringTable.GetString(-1176793855)
        '
        'OptionCheckBox24
        '
        Me.OptionCheckBox24.Location = New System.Drawing.Point(299, 28)
        Me.OptionCheckBox24.Name = "OptionCheckBox24"
        Me.OptionCheckBox24.Size = New System.Drawing.Size(97, 20)
        Me.OptionCheckBox24.TabIndex = 67
        Me.OptionCheckBox24.Text = StringTable.GetString(-1176793367)
        Me.OptionCheckBox24.Visible = False
        '
        'OptionGroup05
        '
        Me.OptionGroup05.Controls.Add(Me.OptionCheckBox25)
        Me.OptionGroup05.Controls.Add(Me.OptionCheckBox26)
        Me.OptionGroup05.Controls.Add(Me.OptionCheckBox27)
        Me.OptionGroup05.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionGroup05.Location = New System.Drawing.Point(446, 710)
        Me.OptionGroup05.Name = "OptionGroup05"
        Me.OptionGroup05.Size = New System.Drawing.Size(400, 69)
        Me.OptionGroup05.TabIndex = 130
        Me.OptionGroup05.Text = StringTable.GetString(-1176793399)
        '
        'OptionCheckBox25
        '
        Me.OptionCheckBox25.Location = New System.Drawing.Point(16, 28)
        Me.OptionCheckBox25.Name = "OptionCheckBox25"
        Me.OptionCheckBox25.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheckBox25.TabIndex = 59
        Me.OptionCheckBox25.Text = StringTable.GetString(-1176793423)
        '
        'OptionCheckBox26
        '
        Me.OptionCheckBox26.Location = New System.Drawing.Point(112, 28)
        Me.OptionCheckBox26.Name = "OptionCheckBox26"
        Me.OptionCheckBox26.Size = New System.Drawing.Size(73, 20)
        Me.OptionCheckBox26.TabIndex = 58
        Me.OptionCheckBox26.Text = StringTable.GetString(-1176793453)
        '
        'OptionCheckBox27
        '
        Me.OptionCheckBox27.Location = New System.Drawing.Point(192, 28)
        Me.OptionCheckBox27.Name = "OptionCheckBox27"
        Me.OptionCheckBox27.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheckBox27.TabIndex = 57
        Me.OptionCheckBox27.Text = StringTable.GetString(-1176793482)
        '
        'OptionGroup06
        '
        Me.OptionGroup06.Controls.Add(Me.OptionCheckBox28)
        Me.OptionGroup06.Controls.Add(Me.OptionCheckBox29)
        Me.OptionGroup06.Controls.Add(Me.OptionCheckBox30)
        Me.OptionGroup06.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionGroup06.Location = New System.Drawing.Point(446, 785)
        Me.OptionGroup06.Name = "OptionGroup06"
        Me.OptionGroup06.Size = New System.Drawing.Size(400, 69)
        Me.OptionGroup06.TabIndex = 129
        Me.OptionGroup06.Text = StringTable.GetString(-1176793524)
        '
        'OptionCheckBox28
        '
        Me.OptionCheckBox28.Location = New System.Drawing.Point(16, 28)
        Me.OptionCheckBox28.Name = "OptionCheckBox28"
        Me.OptionCheckBox28.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheckBox28.TabIndex = 55
        Me.OptionCheckBox28.Text = StringTable.GetString(-1176793546)
        '
        'OptionCheckBox29
        '
        Me.OptionCheckBox29.Location = New System.Drawing.Point(112, 28)
        Me.OptionCheckBox29.Name = "OptionCheckBox29"
        Me.OptionCheckBox29.Size = New System.Drawing.Size(73, 20)
        Me.OptionCheckBox29.TabIndex = 54
        Me.OptionCheckBox29.Text = StringTable.GetString(-1176793592)
        '
        'OptionCheckBox30
        '
        Me.OptionCheckBox30.Location = New System.Drawing.Point(192, 28)
        Me.OptionCheckBox30.Name = "OptionCheckBox30"
        Me.OptionCheckBox30.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheckBox30.TabIndex = 53
        Me.OptionCheckBox30.Text = StringTable.GetString(-1176793109)
        '
        'OptionGroup07
        '
        Me.OptionGroup07.Controls.Add(Me.InputTextBox07)
        Me.OptionGroup07.Controls.Add(Me.CaptionLabel07)
        Me.OptionGroup07.Controls.Add(Me.InputTextBox08)
        Me.OptionGroup07.Controls.Add(Me.CaptionLabel08)
        Me.OptionGroup07.Controls.Add(Me.InputTextBox09)
        Me.OptionGroup07.Controls.Add(Me.CaptionLabel09)
        Me.OptionGroup07.Controls.Add(Me.InputTextBox10)
        Me.OptionGroup07.Controls.Add(Me.CaptionLabel10)
        Me.OptionGroup07.Controls.Add(Me.InputTextBox11)
        Me.OptionGroup07.Controls.Add(Me.CaptionLabel11)
        Me.OptionGroup07.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
        Me.OptionGroup07.Location = New System.Drawing.Point(40, 819)
        Me.OptionGroup07.Name = "OptionGroup07"
        Me.OptionGroup07.Size = New System.Drawing.Size(330, 225)
        Me.OptionGroup07.TabIndex = 136
        Me.OptionGroup07.Text = StringTable.GetString(-1176784207)
        '
        'InputTextBox07
        '
        Me.InputTextBox07.Location = New System.Drawing.Point(88, 43)
        Me.InputTextBox07.Name = "InputTextBox07"
        Me.InputTextBox07.Size = New System.Drawing.Size(209, 16)
        Me.InputTextBox07.TabIndex = 10
        '
        'CaptionLabel07
        '
        Me.CaptionLabel07.Location = New System.Drawing.Point(16, 45)
        Me.CaptionLabel07.Name = "CaptionLabel07"
        Me.CaptionLabel07.Size = New System.Drawing.Size(65, 23)
        Me.CaptionLabel07.TabIndex = 13
        Me.CaptionLabel07.Text = StringTable.GetString(-1176785790)
        '
        'InputTextBox08
        '
        Me.InputTextBox08.Location = New System.Drawing.Point(88, 76)
        Me.InputTextBox08.Name = "InputTextBox08"
        Me.InputTextBox08.Size = New System.Drawing.Size(209, 16)
        Me.InputTextBox08.TabIndex = 9
        '
        'CaptionLabel08
        '
        Me.CaptionLabel08.Location = New System.Drawing.Point(16, 78)
        Me.CaptionLabel08.Name = "CaptionLabel08"
        Me.CaptionLabel08.Size = New System.Drawing.Size(57, 23)
        Me.CaptionLabel08.TabIndex = 14
        Me.CaptionLabel08.Text = StringTable.GetString(-1176785773)
        '
        'InputTextBox09
        '
        Me.InputTextBox09.Location = New System.Drawing.Point(88, 109)
        Me.InputTextBox09.Name = "InputTextBox09"
        Me.InputTextBox09.Size = New System.Drawing.Size(209, 16)
        Me.InputTextBox09.TabIndex = 8
        '
        'CaptionLabel09
        '
        Me.CaptionLabel09.Location = New System.Drawing.Point(17, 111)
        Me.CaptionLabel09.Name = "CaptionLabel09"
        Me.CaptionLabel09.Size = New System.Drawing.Size(57, 23)
        Me.CaptionLabel09.TabIndex = 11
        Me.CaptionLabel09.Text = StringTable.GetString(-1176785819)
        '
        'InputTextBox10
        '
        Me.InputTextBox10.Location = New System.Drawing.Point(88, 142)
        Me.InputTextBox10.Name = "InputTextBox10"
        Me.InputTextBox10.Size = New System.Drawing.Size(209, 16)
        Me.InputTextBox10.TabIndex = 7
        '
        'CaptionLabel10
        '
        Me.CaptionLabel10.Location = New System.Drawing.Point(16, 144)
        Me.CaptionLabel10.Name = "CaptionLabel10"
        Me.CaptionLabel10.Size = New System.Drawing.Size(65, 23)
        Me.CaptionLabel10.TabIndex = 12
        Me.CaptionLabel10.Text = StringTable.GetString(-1176785802)
        '
        'InputTextBox11
        '
        Me.InputTextBox11.Location = New System.Drawing.Point(88, 175)
        Me.InputTextBox11.Name = "InputTextBox11"
        Me.InputTextBox11.Size = New System.Drawing.Size(209, 16)
        Me.InputTextBox11.TabIndex = 6
        '
        'CaptionLabel11
        '
        Me.CaptionLabel11.Location = New System.Drawing.Point(17, 177)
        Me.CaptionLabel11.Name = "CaptionLabel11"
        Me.CaptionLabel11.Size = New System.Drawing.Size(41, 23)
        Me.CaptionLabel11.TabIndex = 15
        Me.CaptionLabel11.Text = StringTable.GetString(-1176785850)
        '
        'OptionsForm3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1234, 1190)
        Me.Controls.Add(Me.OptionGroup07)
        Me.Controls.Add(Me.OptionGroup06)
        Me.Controls.Add(Me.OptionGroup05)
        Me.Controls.Add(Me.OptionGroup04)
        Me.Controls.Add(Me.OptionGroup03)
        Me.Controls.Add(Me.OptionGroup02)
        Me.Controls.Add(Me.OptionGroup01)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.TenthGroupBox)
        Me.Controls.Add(Me.NinthGroupBox)
        Me.Controls.Add(Me.EighthGroupBox)
        Me.Controls.Add(Me.SeventhGroupBox)
        Me.Controls.Add(Me.SixthGroupBox)
        Me.Controls.Add(Me.FifthGroupBox)
        Me.Controls.Add(Me.FourthGroupBox)
        Me.Controls.Add(Me.ThirdGroupBox)
        Me.Controls.Add(Me.SecondGroupBox)
        Me.Controls.Add(Me.FirstPanel)
        Me.Controls.Add(Me.FirstLabel7)
        Me.Controls.Add(Me.FirstLabel6)
        Me.Controls.Add(Me.FirstLabel5)
        Me.Controls.Add(Me.FirstLabel4)
        Me.Controls.Add(Me.FirstTextBox4)
        Me.Controls.Add(Me.FirstGroupBox)
        Me.Font = New System.Drawing.Font(StringTable.GetString(-1176785151), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "OptionsForm3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = StringTable.GetString(-1176790912)
        Me.FirstGroupBox.ResumeLayout(False)
        Me.FirstGroupBox.PerformLayout()
        Me.FirstPanel.ResumeLayout(False)
        Me.SecondGroupBox.ResumeLayout(False)
        Me.SecondGroupBox.PerformLayout()
        Me.ThirdGroupBox.ResumeLayout(False)
        Me.FourthGroupBox.ResumeLayout(False)
        Me.FifthGroupBox.ResumeLayout(False)
        Me.SixthGroupBox.ResumeLayout(False)
        Me.SeventhGroupBox.ResumeLayout(False)
        Me.EighthGroupBox.ResumeLayout(False)
        Me.EighthGroupBox.PerformLayout()
        Me.NinthGroupBox.ResumeLayout(False)
        Me.NinthGroupBox.PerformLayout()
        Me.TenthGroupBox.ResumeLayout(False)
        Me.TenthGroupBox.PerformLayout()
        Me.MainPanel.ResumeLayout(False)
        Me.OptionGroup01.ResumeLayout(False)
        Me.OptionGroup01.PerformLayout()
        Me.OptionGroup02.ResumeLayout(False)
        Me.OptionGroup03.ResumeLayout(False)
        Me.OptionGroup04.ResumeLayout(False)
        Me.OptionGroup05.ResumeLayout(False)
        Me.OptionGroup06.ResumeLayout(False)
        Me.OptionGroup07.ResumeLayout(False)
        Me.OptionGroup07.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
