Partial Friend NotInheritable Class DataOptionsForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents ButtonPanel As Panel
    Friend WithEvents FirstActionButton As Button
    Public WithEvents SecondActionButton As Button
    Public WithEvents ThirdActionButton As Button
    Public WithEvents OptionCheckBox02 As CheckBox
    Public WithEvents SecondGroupBox As GroupBox
    Public WithEvents SecondTextBox As TextBox
    Public WithEvents ThirdTextBox As TextBox
    Public WithEvents FourthTextBox As TextBox
    Public WithEvents SecondLabel01 As Label
    Public WithEvents SecondLabel02 As Label
    Public WithEvents SecondLabel03 As Label
    Public WithEvents ThirdGroupBox As GroupBox
    Public WithEvents OptionCheckBox03 As CheckBox
    Public WithEvents OptionCheckBox04 As CheckBox
    Public WithEvents OptionCheckBox05 As CheckBox
    Public WithEvents OptionCheckBox06 As CheckBox
    Public WithEvents OptionCheckBox07 As CheckBox
    Public WithEvents OptionCheckBox08 As CheckBox
    Public WithEvents OptionCheckBox09 As CheckBox
    Public WithEvents FourthGroupBox As GroupBox
    Public WithEvents OptionCheckBox10 As CheckBox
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
    Public WithEvents OptionCheckBox21 As CheckBox
    Public WithEvents FifthGroupBox As GroupBox
    Public WithEvents OptionCheckBox22 As CheckBox
    Public WithEvents OptionCheckBox23 As CheckBox
    Public WithEvents OptionCheckBox24 As CheckBox
    Public WithEvents OptionCheckBox25 As CheckBox
    Public WithEvents SixthGroupBox As GroupBox
    Public WithEvents OptionCheckBox26 As CheckBox
    Public WithEvents OptionCheckBox27 As CheckBox
    Public WithEvents OptionCheckBox28 As CheckBox
    Public WithEvents SeventhGroupBox As GroupBox
    Public WithEvents OptionCheckBox29 As CheckBox
    Public WithEvents OptionCheckBox30 As CheckBox
    Public WithEvents OptionCheckBox31 As CheckBox
    Public WithEvents EighthGroupBox As GroupBox
    Public WithEvents EighthTextBox01 As TextBox
    Public WithEvents EighthTextBox02 As TextBox
    Public WithEvents EighthTextBox03 As TextBox
    Public WithEvents EighthTextBox04 As TextBox
    Public WithEvents EighthTextBox05 As TextBox
    Public WithEvents EighthLabel01 As Label
    Public WithEvents EighthLabel02 As Label
    Public WithEvents EighthLabel03 As Label
    Public WithEvents EighthLabel04 As Label
    Public WithEvents EighthLabel05 As Label
    Public WithEvents NinthGroupBox As GroupBox
    Public WithEvents FirstComboBox As ComboBox
    Public WithEvents SecondComboBox As ComboBox
    Public WithEvents ThirdComboBox As ComboBox

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Me.HelpToolTip = New System.Windows.Forms.ToolTip(Me._components)
        Me.SecondGroupBox = New System.Windows.Forms.GroupBox
        Me.SecondTextBox = New System.Windows.Forms.TextBox
        Me.ThirdTextBox = New System.Windows.Forms.TextBox
        Me.FourthTextBox = New System.Windows.Forms.TextBox
        Me.SecondLabel01 = New System.Windows.Forms.Label
        Me.SecondLabel02 = New System.Windows.Forms.Label
        Me.SecondLabel03 = New System.Windows.Forms.Label
        Me.ModeGroupBox = New System.Windows.Forms.GroupBox
        Me.PrimaryRadioButton = New System.Windows.Forms.RadioButton
        Me.SecondaryRadioButton = New System.Windows.Forms.RadioButton
        Me.ButtonPanel = New System.Windows.Forms.Panel
        Me.FirstActionButton = New System.Windows.Forms.Button
        Me.SecondActionButton = New System.Windows.Forms.Button
        Me.ThirdActionButton = New System.Windows.Forms.Button
        Me.OptionCheckBox02 = New System.Windows.Forms.CheckBox
        Me.ThirdGroupBox = New System.Windows.Forms.GroupBox
        Me.OptionCheckBox03 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox04 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox05 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox06 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox07 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox08 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox09 = New System.Windows.Forms.CheckBox
        Me.FourthGroupBox = New System.Windows.Forms.GroupBox
        Me.OptionCheckBox10 = New System.Windows.Forms.CheckBox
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
        Me.OptionCheckBox21 = New System.Windows.Forms.CheckBox
        Me.FifthGroupBox = New System.Windows.Forms.GroupBox
        Me.OptionCheckBox22 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox23 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox24 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox25 = New System.Windows.Forms.CheckBox
        Me.SixthGroupBox = New System.Windows.Forms.GroupBox
        Me.OptionCheckBox26 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox27 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox28 = New System.Windows.Forms.CheckBox
        Me.SeventhGroupBox = New System.Windows.Forms.GroupBox
        Me.OptionCheckBox29 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox30 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox31 = New System.Windows.Forms.CheckBox
        Me.EighthGroupBox = New System.Windows.Forms.GroupBox
        Me.EighthTextBox01 = New System.Windows.Forms.TextBox
        Me.EighthTextBox02 = New System.Windows.Forms.TextBox
        Me.EighthTextBox03 = New System.Windows.Forms.TextBox
        Me.EighthTextBox04 = New System.Windows.Forms.TextBox
        Me.EighthTextBox05 = New System.Windows.Forms.TextBox
        Me.EighthLabel01 = New System.Windows.Forms.Label
        Me.EighthLabel02 = New System.Windows.Forms.Label
        Me.EighthLabel03 = New System.Windows.Forms.Label
        Me.EighthLabel04 = New System.Windows.Forms.Label
        Me.EighthLabel05 = New System.Windows.Forms.Label
        Me.NinthGroupBox = New System.Windows.Forms.GroupBox
        Me.FirstComboBox = New System.Windows.Forms.ComboBox
        Me.SecondComboBox = New System.Windows.Forms.ComboBox
        Me.ThirdComboBox = New System.Windows.Forms.ComboBox
        Me.FourthComboBox = New System.Windows.Forms.ComboBox
        Me.FifthComboBox = New System.Windows.Forms.ComboBox
        Me.FourthActionButton = New System.Windows.Forms.Button
        Me.FifthActionButton = New System.Windows.Forms.Button
        Me.SixthActionButton = New System.Windows.Forms.Button
        Me.SeventhActionButton = New System.Windows.Forms.Button
        Me.NinthLabel01 = New System.Windows.Forms.Label
        Me.NinthLabel02 = New System.Windows.Forms.Label
        Me.NinthLabel03 = New System.Windows.Forms.Label
        Me.NinthLabel04 = New System.Windows.Forms.Label
        Me.NinthLabel05 = New System.Windows.Forms.Label
        Me.TenthGroupBox = New System.Windows.Forms.GroupBox
        Me.OptionCheckBox32 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox33 = New System.Windows.Forms.CheckBox
        Me.EleventhGroupBox = New System.Windows.Forms.GroupBox
        Me.EleventhLabel01 = New System.Windows.Forms.Label
        Me.EleventhTextBox = New System.Windows.Forms.TextBox
        Me.EleventhLabel02 = New System.Windows.Forms.Label
        Me.SixthComboBox = New System.Windows.Forms.ComboBox
        Me.EleventhLabel03 = New System.Windows.Forms.Label
        Me.TwelfthTextBox = New System.Windows.Forms.TextBox
        Me.TwelfthLabel01 = New System.Windows.Forms.Label
        Me.TwelfthLabel02 = New System.Windows.Forms.Label
        Me.SeventhComboBox = New System.Windows.Forms.ComboBox
        Me.EighthComboBox = New System.Windows.Forms.ComboBox
        Me.ThirteenthTextBox = New System.Windows.Forms.TextBox
        Me.EighthActionButton = New System.Windows.Forms.Button
        Me.NinthActionButton = New System.Windows.Forms.Button
        Me.NinthComboBox = New System.Windows.Forms.ComboBox
        Me.TenthComboBox = New System.Windows.Forms.ComboBox
        Me.EleventhComboBox = New System.Windows.Forms.ComboBox
        Me.TenthActionButton = New System.Windows.Forms.Button
        Me.ThirteenthLabel01 = New System.Windows.Forms.Label
        Me.ThirteenthLabel02 = New System.Windows.Forms.Label
        Me.ThirteenthLabel03 = New System.Windows.Forms.Label
        Me.ThirteenthLabel04 = New System.Windows.Forms.Label
        Me.ModeTextBox = New System.Windows.Forms.TextBox
        Me.ModeLabel = New System.Windows.Forms.Label
        Me.ModeDescriptionLabel = New System.Windows.Forms.Label
        Me.ModeHintLabel = New System.Windows.Forms.Label
        Me.ModeNoteLabel = New System.Windows.Forms.Label
        Me.OptionCheckBox01 = New System.Windows.Forms.CheckBox
        Me.SecondGroupBox.SuspendLayout()
        Me.ModeGroupBox.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        Me.ThirdGroupBox.SuspendLayout()
        Me.FourthGroupBox.SuspendLayout()
        Me.FifthGroupBox.SuspendLayout()
        Me.SixthGroupBox.SuspendLayout()
        Me.SeventhGroupBox.SuspendLayout()
        Me.EighthGroupBox.SuspendLayout()
        Me.NinthGroupBox.SuspendLayout()
        Me.TenthGroupBox.SuspendLayout()
        Me.EleventhGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'SecondGroupBox
        '
        Me.SecondGroupBox.BackColor = System.Drawing.Color.White
        Me.SecondGroupBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SecondGroupBox.Location = New System.Drawing.Point(40, 40)
        Me.SecondGroupBox.Name = "SecondGroupBox"
        Me.SecondGroupBox.Size = New System.Drawing.Size(400, 129)
        Me.SecondGroupBox.TabIndex = 87
        Me.SecondGroupBox.Text = "  Setup Database Password    "
        Me.SecondGroupBox.Controls.Add(Me.SecondTextBox)
        Me.SecondGroupBox.Controls.Add(Me.ThirdTextBox)
        Me.SecondGroupBox.Controls.Add(Me.FourthTextBox)
        Me.SecondGroupBox.Controls.Add(Me.SecondLabel01)
        Me.SecondGroupBox.Controls.Add(Me.SecondLabel02)
        Me.SecondGroupBox.Controls.Add(Me.SecondLabel03)
        '
        'SecondTextBox
        '
        Me.SecondTextBox.Location = New System.Drawing.Point(130, 56)
        Me.SecondTextBox.Name = "SecondTextBox"
        Me.SecondTextBox.Size = New System.Drawing.Size(233, 23)
        Me.SecondTextBox.TabIndex = 92
        '
        'ThirdTextBox
        '
        Me.ThirdTextBox.Location = New System.Drawing.Point(130, 85)
        Me.ThirdTextBox.Name = "ThirdTextBox"
        Me.ThirdTextBox.Size = New System.Drawing.Size(233, 23)
        Me.ThirdTextBox.TabIndex = 91
        '
        'FourthTextBox
        '
        Me.FourthTextBox.Location = New System.Drawing.Point(130, 27)
        Me.FourthTextBox.Name = "FourthTextBox"
        Me.FourthTextBox.Size = New System.Drawing.Size(233, 23)
        Me.FourthTextBox.TabIndex = 90
        '
        'SecondLabel01
        '
        Me.SecondLabel01.Location = New System.Drawing.Point(32, 64)
        Me.SecondLabel01.Name = "SecondLabel01"
        Me.SecondLabel01.Size = New System.Drawing.Size(49, 17)
        Me.SecondLabel01.TabIndex = 93
        Me.SecondLabel01.Text = "IPADDRESS"
        '
        'SecondLabel02
        '
        Me.SecondLabel02.Location = New System.Drawing.Point(32, 32)
        Me.SecondLabel02.Name = "SecondLabel02"
        Me.SecondLabel02.Size = New System.Drawing.Size(57, 21)
        Me.SecondLabel02.TabIndex = 89
        Me.SecondLabel02.Text = "USER NAME"
        '
        'SecondLabel03
        '
        Me.SecondLabel03.Location = New System.Drawing.Point(32, 96)
        Me.SecondLabel03.Name = "SecondLabel03"
        Me.SecondLabel03.Size = New System.Drawing.Size(57, 17)
        Me.SecondLabel03.TabIndex = 88
        Me.SecondLabel03.Text = StringTable.GetString(-1176784715)
        '
        'ModeGroupBox
        '
        Me.ModeGroupBox.BackColor = System.Drawing.Color.White
        Me.ModeGroupBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ModeGroupBox.Location = New System.Drawing.Point(40, 519)
        Me.ModeGroupBox.Name = "ModeGroupBox"
        Me.ModeGroupBox.Size = New System.Drawing.Size(400, 60)
        Me.ModeGroupBox.TabIndex = 71
        Me.ModeGroupBox.Text = "Mode Dummy"
        Me.ModeGroupBox.Controls.Add(Me.PrimaryRadioButton)
        Me.ModeGroupBox.Controls.Add(Me.SecondaryRadioButton)
        '
        'PrimaryRadioButton
        '
        Me.PrimaryRadioButton.Location = New System.Drawing.Point(24, 24)
        Me.PrimaryRadioButton.Name = "PrimaryRadioButton"
        Me.PrimaryRadioButton.Size = New System.Drawing.Size(80, 20)
        Me.PrimaryRadioButton.TabIndex = 73
        Me.PrimaryRadioButton.Text = "Tidak"
        '
        'SecondaryRadioButton
        '
        Me.SecondaryRadioButton.Location = New System.Drawing.Point(111, 24)
        Me.SecondaryRadioButton.Name = "SecondaryRadioButton"
        Me.SecondaryRadioButton.Size = New System.Drawing.Size(80, 20)
        Me.SecondaryRadioButton.TabIndex = 72
        Me.SecondaryRadioButton.Text = "Ya"
        '
        'ButtonPanel
        '
        Me.ButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.ButtonPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonPanel.Location = New System.Drawing.Point(0, 592)
        Me.ButtonPanel.Name = "ButtonPanel"
        Me.ButtonPanel.Size = New System.Drawing.Size(1234, 69)
        Me.ButtonPanel.TabIndex = 92
        Me.ButtonPanel.Controls.Add(Me.FirstActionButton)
        Me.ButtonPanel.Controls.Add(Me.SecondActionButton)
        Me.ButtonPanel.Controls.Add(Me.ThirdActionButton)
        Me.ButtonPanel.Controls.Add(Me.OptionCheckBox02)
        '
        'FirstActionButton
        '
        Me.FirstActionButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FirstActionButton.FlatAppearance.BorderSize = 0
        Me.FirstActionButton.Font = New System.Drawing.Font("Trebuchet MS", 11.25!)
        Me.FirstActionButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.FirstActionButton.Location = New System.Drawing.Point(322, 10)
        Me.FirstActionButton.Name = "FirstActionButton"
        Me.FirstActionButton.Size = New System.Drawing.Size(150, 46)
        Me.FirstActionButton.TabIndex = 123
        Me.FirstActionButton.Text = "BATAL"
        '
        'SecondActionButton
        '
        Me.SecondActionButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SecondActionButton.FlatAppearance.BorderSize = 0
        Me.SecondActionButton.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondActionButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.SecondActionButton.Location = New System.Drawing.Point(10, 10)
        Me.SecondActionButton.Name = "SecondActionButton"
        Me.SecondActionButton.Size = New System.Drawing.Size(150, 46)
        Me.SecondActionButton.TabIndex = 68
        Me.SecondActionButton.Text = "SETUP"
        '
        'ThirdActionButton
        '
        Me.ThirdActionButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ThirdActionButton.FlatAppearance.BorderSize = 0
        Me.ThirdActionButton.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdActionButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ThirdActionButton.Location = New System.Drawing.Point(166, 10)
        Me.ThirdActionButton.Name = "ThirdActionButton"
        Me.ThirdActionButton.Size = New System.Drawing.Size(150, 46)
        Me.ThirdActionButton.TabIndex = 67
        Me.ThirdActionButton.Text = "SIMPAN"
        '
        'OptionCheckBox02
        '
        Me.OptionCheckBox02.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.OptionCheckBox02.Location = New System.Drawing.Point(716, 25)
        Me.OptionCheckBox02.Name = "OptionCheckBox02"
        Me.OptionCheckBox02.Size = New System.Drawing.Size(145, 29)
        Me.OptionCheckBox02.TabIndex = 65
        Me.OptionCheckBox02.Text = "Program Komunikasi"
        '
        'ThirdGroupBox
        '
        Me.ThirdGroupBox.BackColor = System.Drawing.Color.White
        Me.ThirdGroupBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.ThirdGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ThirdGroupBox.Location = New System.Drawing.Point(446, 186)
        Me.ThirdGroupBox.Name = "ThirdGroupBox"
        Me.ThirdGroupBox.Size = New System.Drawing.Size(400, 104)
        Me.ThirdGroupBox.TabIndex = 134
        Me.ThirdGroupBox.Text = "Grafik Short"
        Me.ThirdGroupBox.Controls.Add(Me.OptionCheckBox03)
        Me.ThirdGroupBox.Controls.Add(Me.OptionCheckBox04)
        Me.ThirdGroupBox.Controls.Add(Me.OptionCheckBox05)
        Me.ThirdGroupBox.Controls.Add(Me.OptionCheckBox06)
        Me.ThirdGroupBox.Controls.Add(Me.OptionCheckBox07)
        Me.ThirdGroupBox.Controls.Add(Me.OptionCheckBox08)
        Me.ThirdGroupBox.Controls.Add(Me.OptionCheckBox09)
        '
        'OptionCheckBox03
        '
        Me.OptionCheckBox03.Location = New System.Drawing.Point(16, 32)
        Me.OptionCheckBox03.Name = "OptionCheckBox03"
        Me.OptionCheckBox03.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox03.TabIndex = 51
        Me.OptionCheckBox03.Text = "IC SUM"
        '
        'OptionCheckBox04
        '
        Me.OptionCheckBox04.Location = New System.Drawing.Point(208, 30)
        Me.OptionCheckBox04.Name = "OptionCheckBox04"
        Me.OptionCheckBox04.Size = New System.Drawing.Size(89, 23)
        Me.OptionCheckBox04.TabIndex = 50
        Me.OptionCheckBox04.Text = "PREC"
        '
        'OptionCheckBox05
        '
        Me.OptionCheckBox05.Location = New System.Drawing.Point(112, 32)
        Me.OptionCheckBox05.Name = "OptionCheckBox05"
        Me.OptionCheckBox05.Size = New System.Drawing.Size(73, 23)
        Me.OptionCheckBox05.TabIndex = 49
        Me.OptionCheckBox05.Text = "TEMPERATUR"
        '
        'OptionCheckBox06
        '
        Me.OptionCheckBox06.Location = New System.Drawing.Point(16, 63)
        Me.OptionCheckBox06.Name = "OptionCheckBox06"
        Me.OptionCheckBox06.Size = New System.Drawing.Size(89, 23)
        Me.OptionCheckBox06.TabIndex = 48
        Me.OptionCheckBox06.Text = "MOISTURE"
        '
        'OptionCheckBox07
        '
        Me.OptionCheckBox07.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptionCheckBox07.Location = New System.Drawing.Point(304, 29)
        Me.OptionCheckBox07.Name = "OptionCheckBox07"
        Me.OptionCheckBox07.Size = New System.Drawing.Size(73, 23)
        Me.OptionCheckBox07.TabIndex = 47
        Me.OptionCheckBox07.Text = "KETERANGAN"
        '
        'OptionCheckBox08
        '
        Me.OptionCheckBox08.Location = New System.Drawing.Point(208, 63)
        Me.OptionCheckBox08.Name = "OptionCheckBox08"
        Me.OptionCheckBox08.Size = New System.Drawing.Size(65, 23)
        Me.OptionCheckBox08.TabIndex = 46
        Me.OptionCheckBox08.Text = "IC NI"
        '
        'OptionCheckBox09
        '
        Me.OptionCheckBox09.Location = New System.Drawing.Point(112, 63)
        Me.OptionCheckBox09.Name = "OptionCheckBox09"
        Me.OptionCheckBox09.Size = New System.Drawing.Size(81, 23)
        Me.OptionCheckBox09.TabIndex = 45
        Me.OptionCheckBox09.Text = "Hari"
        '
        'FourthGroupBox
        '
        Me.FourthGroupBox.BackColor = System.Drawing.Color.White
        Me.FourthGroupBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.FourthGroupBox.ForeColor = System.Drawing.Color.Black
        Me.FourthGroupBox.Location = New System.Drawing.Point(446, 40)
        Me.FourthGroupBox.Name = "FourthGroupBox"
        Me.FourthGroupBox.Size = New System.Drawing.Size(400, 138)
        Me.FourthGroupBox.TabIndex = 133
        Me.FourthGroupBox.Text = "CHECKBOX LOKASI"
        Me.FourthGroupBox.Controls.Add(Me.OptionCheckBox10)
        Me.FourthGroupBox.Controls.Add(Me.OptionCheckBox11)
        Me.FourthGroupBox.Controls.Add(Me.OptionCheckBox12)
        Me.FourthGroupBox.Controls.Add(Me.OptionCheckBox13)
        Me.FourthGroupBox.Controls.Add(Me.OptionCheckBox14)
        Me.FourthGroupBox.Controls.Add(Me.OptionCheckBox15)
        Me.FourthGroupBox.Controls.Add(Me.OptionCheckBox16)
        Me.FourthGroupBox.Controls.Add(Me.OptionCheckBox17)
        Me.FourthGroupBox.Controls.Add(Me.OptionCheckBox18)
        Me.FourthGroupBox.Controls.Add(Me.OptionCheckBox19)
        Me.FourthGroupBox.Controls.Add(Me.OptionCheckBox20)
        Me.FourthGroupBox.Controls.Add(Me.OptionCheckBox21)
        '
        'OptionCheckBox10
        '
        Me.OptionCheckBox10.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox10.Location = New System.Drawing.Point(304, 32)
        Me.OptionCheckBox10.Name = "OptionCheckBox10"
        Me.OptionCheckBox10.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox10.TabIndex = 35
        Me.OptionCheckBox10.Text = "JENIS LIMBAH"
        '
        'OptionCheckBox11
        '
        Me.OptionCheckBox11.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox11.Location = New System.Drawing.Point(16, 63)
        Me.OptionCheckBox11.Name = "OptionCheckBox11"
        Me.OptionCheckBox11.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox11.TabIndex = 43
        Me.OptionCheckBox11.Text = "BUKA TUTUP"
        '
        'OptionCheckBox12
        '
        Me.OptionCheckBox12.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox12.Location = New System.Drawing.Point(112, 96)
        Me.OptionCheckBox12.Name = "OptionCheckBox12"
        Me.OptionCheckBox12.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox12.TabIndex = 42
        Me.OptionCheckBox12.Text = "MISTING"
        '
        'OptionCheckBox13
        '
        Me.OptionCheckBox13.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox13.Location = New System.Drawing.Point(112, 63)
        Me.OptionCheckBox13.Name = "OptionCheckBox13"
        Me.OptionCheckBox13.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox13.TabIndex = 41
        Me.OptionCheckBox13.Text = "SUARA"
        '
        'OptionCheckBox14
        '
        Me.OptionCheckBox14.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox14.Location = New System.Drawing.Point(112, 32)
        Me.OptionCheckBox14.Name = "OptionCheckBox14"
        Me.OptionCheckBox14.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox14.TabIndex = 40
        Me.OptionCheckBox14.Text = "LAMPU"
        '
        'OptionCheckBox15
        '
        Me.OptionCheckBox15.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox15.Location = New System.Drawing.Point(208, 96)
        Me.OptionCheckBox15.Name = "OptionCheckBox15"
        Me.OptionCheckBox15.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox15.TabIndex = 39
        Me.OptionCheckBox15.Text = "JENIS KIPAS"
        '
        'OptionCheckBox16
        '
        Me.OptionCheckBox16.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox16.Location = New System.Drawing.Point(16, 96)
        Me.OptionCheckBox16.Name = "OptionCheckBox16"
        Me.OptionCheckBox16.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox16.TabIndex = 38
        Me.OptionCheckBox16.Text = "PEMANAS"
        '
        'OptionCheckBox17
        '
        Me.OptionCheckBox17.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox17.Location = New System.Drawing.Point(208, 32)
        Me.OptionCheckBox17.Name = "OptionCheckBox17"
        Me.OptionCheckBox17.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox17.TabIndex = 37
        Me.OptionCheckBox17.Text = "CURTAIN"
        '
        'OptionCheckBox18
        '
        Me.OptionCheckBox18.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox18.Location = New System.Drawing.Point(208, 63)
        Me.OptionCheckBox18.Name = "OptionCheckBox18"
        Me.OptionCheckBox18.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox18.TabIndex = 36
        Me.OptionCheckBox18.Text = StringTable.GetString(-1176794085)
        '
        'OptionCheckBox19
        '
        Me.OptionCheckBox19.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox19.Location = New System.Drawing.Point(16, 32)
        Me.OptionCheckBox19.Name = "OptionCheckBox19"
        Me.OptionCheckBox19.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox19.TabIndex = 34
        Me.OptionCheckBox19.Text = "LAMPU"
        '
        'OptionCheckBox20
        '
        Me.OptionCheckBox20.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox20.Location = New System.Drawing.Point(304, 63)
        Me.OptionCheckBox20.Name = "OptionCheckBox20"
        Me.OptionCheckBox20.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox20.TabIndex = 33
        Me.OptionCheckBox20.Text = StringTable.GetString(-1176793646)
        '
        'OptionCheckBox21
        '
        Me.OptionCheckBox21.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox21.Location = New System.Drawing.Point(304, 96)
        Me.OptionCheckBox21.Name = "OptionCheckBox21"
        Me.OptionCheckBox21.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox21.TabIndex = 32
        Me.OptionCheckBox21.Text = "LIMBAH"
        '
        'FifthGroupBox
        '
        Me.FifthGroupBox.BackColor = System.Drawing.Color.White
        Me.FifthGroupBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FifthGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FifthGroupBox.Location = New System.Drawing.Point(446, 447)
        Me.FifthGroupBox.Name = "FifthGroupBox"
        Me.FifthGroupBox.Size = New System.Drawing.Size(400, 69)
        Me.FifthGroupBox.TabIndex = 132
        Me.FifthGroupBox.Text = "Grafik Update"
        Me.FifthGroupBox.Controls.Add(Me.OptionCheckBox22)
        Me.FifthGroupBox.Controls.Add(Me.OptionCheckBox23)
        Me.FifthGroupBox.Controls.Add(Me.OptionCheckBox24)
        Me.FifthGroupBox.Controls.Add(Me.OptionCheckBox25)
        '
        'OptionCheckBox22
        '
        Me.OptionCheckBox22.Location = New System.Drawing.Point(16, 28)
        Me.OptionCheckBox22.Name = "OptionCheckBox22"
        Me.OptionCheckBox22.Size = New System.Drawing.Size(97, 20)
        Me.OptionCheckBox22.TabIndex = 70
        Me.OptionCheckBox22.Text = "Minimum"
        '
        'OptionCheckBox23
        '
        Me.OptionCheckBox23.Location = New System.Drawing.Point(116, 28)
        Me.OptionCheckBox23.Name = "OptionCheckBox23"
        Me.OptionCheckBox23.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheckBox23.TabIndex = 69
        Me.OptionCheckBox23.Text = "Maximum"
        '
        'OptionCheckBox24
        '
        Me.OptionCheckBox24.Location = New System.Drawing.Point(208, 28)
        Me.OptionCheckBox24.Name = "OptionCheckBox24"
        Me.OptionCheckBox24.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheckBox24.TabIndex = 68
        Me.OptionCheckBox24.Text = "Rata-Rata"
        '
        'OptionCheckBox25
        '
        Me.OptionCheckBox25.Location = New System.Drawing.Point(299, 28)
        Me.OptionCheckBox25.Name = "OptionCheckBox25"
        Me.OptionCheckBox25.Size = New System.Drawing.Size(97, 20)
        Me.OptionCheckBox25.TabIndex = 67
        Me.OptionCheckBox25.Text = "Luwet"
        Me.OptionCheckBox25.Visible = False
        '
        'SixthGroupBox
        '
        Me.SixthGroupBox.BackColor = System.Drawing.Color.White
        Me.SixthGroupBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SixthGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SixthGroupBox.Location = New System.Drawing.Point(446, 372)
        Me.SixthGroupBox.Name = "SixthGroupBox"
        Me.SixthGroupBox.Size = New System.Drawing.Size(400, 69)
        Me.SixthGroupBox.TabIndex = 131
        Me.SixthGroupBox.Text = "Send Program"
        Me.SixthGroupBox.Controls.Add(Me.OptionCheckBox26)
        Me.SixthGroupBox.Controls.Add(Me.OptionCheckBox27)
        Me.SixthGroupBox.Controls.Add(Me.OptionCheckBox28)
        '
        'OptionCheckBox26
        '
        Me.OptionCheckBox26.Location = New System.Drawing.Point(16, 28)
        Me.OptionCheckBox26.Name = "OptionCheckBox26"
        Me.OptionCheckBox26.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheckBox26.TabIndex = 59
        Me.OptionCheckBox26.Text = "Milisecond"
        '
        'OptionCheckBox27
        '
        Me.OptionCheckBox27.Location = New System.Drawing.Point(112, 28)
        Me.OptionCheckBox27.Name = "OptionCheckBox27"
        Me.OptionCheckBox27.Size = New System.Drawing.Size(73, 20)
        Me.OptionCheckBox27.TabIndex = 58
        Me.OptionCheckBox27.Text = "Jam"
        '
        'OptionCheckBox28
        '
        Me.OptionCheckBox28.Location = New System.Drawing.Point(192, 28)
        Me.OptionCheckBox28.Name = "OptionCheckBox28"
        Me.OptionCheckBox28.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheckBox28.TabIndex = 57
        Me.OptionCheckBox28.Text = "Sinyal"
        '
        'SeventhGroupBox
        '
        Me.SeventhGroupBox.BackColor = System.Drawing.Color.White
        Me.SeventhGroupBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeventhGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SeventhGroupBox.Location = New System.Drawing.Point(446, 296)
        Me.SeventhGroupBox.Name = "SeventhGroupBox"
        Me.SeventhGroupBox.Size = New System.Drawing.Size(400, 69)
        Me.SeventhGroupBox.TabIndex = 130
        Me.SeventhGroupBox.Text = "Grafik Long"
        Me.SeventhGroupBox.Controls.Add(Me.OptionCheckBox29)
        Me.SeventhGroupBox.Controls.Add(Me.OptionCheckBox30)
        Me.SeventhGroupBox.Controls.Add(Me.OptionCheckBox31)
        '
        'OptionCheckBox29
        '
        Me.OptionCheckBox29.Location = New System.Drawing.Point(16, 28)
        Me.OptionCheckBox29.Name = "OptionCheckBox29"
        Me.OptionCheckBox29.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheckBox29.TabIndex = 55
        Me.OptionCheckBox29.Text = "Hari"
        '
        'OptionCheckBox30
        '
        Me.OptionCheckBox30.Location = New System.Drawing.Point(112, 28)
        Me.OptionCheckBox30.Name = "OptionCheckBox30"
        Me.OptionCheckBox30.Size = New System.Drawing.Size(73, 20)
        Me.OptionCheckBox30.TabIndex = 54
        Me.OptionCheckBox30.Text = "Bulan"
        '
        'OptionCheckBox31
        '
        Me.OptionCheckBox31.Location = New System.Drawing.Point(192, 28)
        Me.OptionCheckBox31.Name = "OptionCheckBox31"
        Me.OptionCheckBox31.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheckBox31.TabIndex = 53
        Me.OptionCheckBox31.Text = "Minggu"
        '
        'EighthGroupBox
        '
        Me.EighthGroupBox.BackColor = System.Drawing.Color.White
        Me.EighthGroupBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.EighthGroupBox.ForeColor = System.Drawing.Color.Black
        Me.EighthGroupBox.Location = New System.Drawing.Point(852, 260)
        Me.EighthGroupBox.Name = "EighthGroupBox"
        Me.EighthGroupBox.Size = New System.Drawing.Size(330, 225)
        Me.EighthGroupBox.TabIndex = 136
        Me.EighthGroupBox.Text = "INPUT ALARM"
        Me.EighthGroupBox.Controls.Add(Me.EighthTextBox01)
        Me.EighthGroupBox.Controls.Add(Me.EighthTextBox02)
        Me.EighthGroupBox.Controls.Add(Me.EighthTextBox03)
        Me.EighthGroupBox.Controls.Add(Me.EighthTextBox04)
        Me.EighthGroupBox.Controls.Add(Me.EighthTextBox05)
        Me.EighthGroupBox.Controls.Add(Me.EighthLabel01)
        Me.EighthGroupBox.Controls.Add(Me.EighthLabel02)
        Me.EighthGroupBox.Controls.Add(Me.EighthLabel03)
        Me.EighthGroupBox.Controls.Add(Me.EighthLabel04)
        Me.EighthGroupBox.Controls.Add(Me.EighthLabel05)
        '
        'EighthTextBox01
        '
        Me.EighthTextBox01.Location = New System.Drawing.Point(88, 43)
        Me.EighthTextBox01.Name = "EighthTextBox01"
        Me.EighthTextBox01.Size = New System.Drawing.Size(209, 16)
        Me.EighthTextBox01.TabIndex = 10
        '
        'EighthTextBox02
        '
        Me.EighthTextBox02.Location = New System.Drawing.Point(88, 76)
        Me.EighthTextBox02.Name = "EighthTextBox02"
        Me.EighthTextBox02.Size = New System.Drawing.Size(209, 16)
        Me.EighthTextBox02.TabIndex = 9
        '
        'EighthTextBox03
        '
        Me.EighthTextBox03.Location = New System.Drawing.Point(88, 109)
        Me.EighthTextBox03.Name = "EighthTextBox03"
        Me.EighthTextBox03.Size = New System.Drawing.Size(209, 16)
        Me.EighthTextBox03.TabIndex = 8
        '
        'EighthTextBox04
        '
        Me.EighthTextBox04.Location = New System.Drawing.Point(88, 142)
        Me.EighthTextBox04.Name = "EighthTextBox04"
        Me.EighthTextBox04.Size = New System.Drawing.Size(209, 16)
        Me.EighthTextBox04.TabIndex = 7
        '
        'EighthTextBox05
        '
        Me.EighthTextBox05.Location = New System.Drawing.Point(88, 175)
        Me.EighthTextBox05.Name = "EighthTextBox05"
        Me.EighthTextBox05.Size = New System.Drawing.Size(209, 16)
        Me.EighthTextBox05.TabIndex = 6
        '
        'EighthLabel01
        '
        Me.EighthLabel01.Location = New System.Drawing.Point(17, 177)
        Me.EighthLabel01.Name = "EighthLabel01"
        Me.EighthLabel01.Size = New System.Drawing.Size(41, 23)
        Me.EighthLabel01.TabIndex = 15
        Me.EighthLabel01.Text = "TOP"
        '
        'EighthLabel02
        '
        Me.EighthLabel02.Location = New System.Drawing.Point(16, 78)
        Me.EighthLabel02.Name = "EighthLabel02"
        Me.EighthLabel02.Size = New System.Drawing.Size(57, 23)
        Me.EighthLabel02.TabIndex = 14
        Me.EighthLabel02.Text = "ALARM2"
        '
        'EighthLabel03
        '
        Me.EighthLabel03.Location = New System.Drawing.Point(16, 45)
        Me.EighthLabel03.Name = "EighthLabel03"
        Me.EighthLabel03.Size = New System.Drawing.Size(65, 23)
        Me.EighthLabel03.TabIndex = 13
        Me.EighthLabel03.Text = "BOTTOM"
        '
        'EighthLabel04
        '
        Me.EighthLabel04.Location = New System.Drawing.Point(16, 144)
        Me.EighthLabel04.Name = "EighthLabel04"
        Me.EighthLabel04.Size = New System.Drawing.Size(65, 23)
        Me.EighthLabel04.TabIndex = 12
        Me.EighthLabel04.Text = "ALARM1"
        '
        'EighthLabel05
        '
        Me.EighthLabel05.Location = New System.Drawing.Point(17, 111)
        Me.EighthLabel05.Name = "EighthLabel05"
        Me.EighthLabel05.Size = New System.Drawing.Size(57, 23)
        Me.EighthLabel05.TabIndex = 11
        Me.EighthLabel05.Text = StringTable.GetString(-1176785819)
        '
        'NinthGroupBox
        '
        Me.NinthGroupBox.BackColor = System.Drawing.Color.White
        Me.NinthGroupBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.NinthGroupBox.ForeColor = System.Drawing.Color.Black
        Me.NinthGroupBox.Location = New System.Drawing.Point(852, 40)
        Me.NinthGroupBox.Name = "NinthGroupBox"
        Me.NinthGroupBox.Size = New System.Drawing.Size(330, 214)
        Me.NinthGroupBox.TabIndex = 135
        Me.NinthGroupBox.Text = "NAMA LOKASI OUTPUT"
        Me.NinthGroupBox.Controls.Add(Me.FirstComboBox)
        Me.NinthGroupBox.Controls.Add(Me.SecondComboBox)
        Me.NinthGroupBox.Controls.Add(Me.ThirdComboBox)
        Me.NinthGroupBox.Controls.Add(Me.FourthComboBox)
        Me.NinthGroupBox.Controls.Add(Me.FifthComboBox)
        Me.NinthGroupBox.Controls.Add(Me.FourthActionButton)
        Me.NinthGroupBox.Controls.Add(Me.FifthActionButton)
        Me.NinthGroupBox.Controls.Add(Me.SixthActionButton)
        Me.NinthGroupBox.Controls.Add(Me.SeventhActionButton)
        Me.NinthGroupBox.Controls.Add(Me.NinthLabel01)
        Me.NinthGroupBox.Controls.Add(Me.NinthLabel02)
        Me.NinthGroupBox.Controls.Add(Me.NinthLabel03)
        Me.NinthGroupBox.Controls.Add(Me.NinthLabel04)
        Me.NinthGroupBox.Controls.Add(Me.NinthLabel05)
        '
        'FirstComboBox
        '
        Me.FirstComboBox.Location = New System.Drawing.Point(88, 164)
        Me.FirstComboBox.Name = "FirstComboBox"
        Me.FirstComboBox.Size = New System.Drawing.Size(137, 23)
        Me.FirstComboBox.TabIndex = 25
        '
        'SecondComboBox
        '
        Me.SecondComboBox.Location = New System.Drawing.Point(88, 65)
        Me.SecondComboBox.Name = "SecondComboBox"
        Me.SecondComboBox.Size = New System.Drawing.Size(137, 23)
        Me.SecondComboBox.TabIndex = 24
        '
        'ThirdComboBox
        '
        Me.ThirdComboBox.Location = New System.Drawing.Point(88, 131)
        Me.ThirdComboBox.Name = "ThirdComboBox"
        Me.ThirdComboBox.Size = New System.Drawing.Size(137, 23)
        Me.ThirdComboBox.TabIndex = 23
        '
        'FourthComboBox
        '
        Me.FourthComboBox.Location = New System.Drawing.Point(88, 32)
        Me.FourthComboBox.Name = "FourthComboBox"
        Me.FourthComboBox.Size = New System.Drawing.Size(137, 23)
        Me.FourthComboBox.TabIndex = 22
        '
        'FifthComboBox
        '
        Me.FifthComboBox.Location = New System.Drawing.Point(88, 98)
        Me.FifthComboBox.Name = "FifthComboBox"
        Me.FifthComboBox.Size = New System.Drawing.Size(137, 23)
        Me.FifthComboBox.TabIndex = 21
        '
        'FourthActionButton
        '
        Me.FourthActionButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FourthActionButton.FlatAppearance.BorderSize = 0
        Me.FourthActionButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthActionButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.FourthActionButton.Location = New System.Drawing.Point(243, 27)
        Me.FourthActionButton.Name = "FourthActionButton"
        Me.FourthActionButton.Size = New System.Drawing.Size(80, 29)
        Me.FourthActionButton.TabIndex = 20
        Me.FourthActionButton.Text = "EDIT"
        '
        'FifthActionButton
        '
        Me.FifthActionButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FifthActionButton.FlatAppearance.BorderSize = 0
        Me.FifthActionButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FifthActionButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.FifthActionButton.Location = New System.Drawing.Point(243, 61)
        Me.FifthActionButton.Name = "FifthActionButton"
        Me.FifthActionButton.Size = New System.Drawing.Size(80, 29)
        Me.FifthActionButton.TabIndex = 19
        Me.FifthActionButton.Text = "EDIT"
        '
        'SixthActionButton
        '
        Me.SixthActionButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SixthActionButton.FlatAppearance.BorderSize = 0
        Me.SixthActionButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SixthActionButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.SixthActionButton.Location = New System.Drawing.Point(243, 126)
        Me.SixthActionButton.Name = "SixthActionButton"
        Me.SixthActionButton.Size = New System.Drawing.Size(80, 29)
        Me.SixthActionButton.TabIndex = 18
        Me.SixthActionButton.Text = "EDIT"
        '
        'SeventhActionButton
        '
        Me.SeventhActionButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SeventhActionButton.FlatAppearance.BorderSize = 0
        Me.SeventhActionButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeventhActionButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.SeventhActionButton.Location = New System.Drawing.Point(243, 159)
        Me.SeventhActionButton.Name = "SeventhActionButton"
        Me.SeventhActionButton.Size = New System.Drawing.Size(80, 29)
        Me.SeventhActionButton.TabIndex = 17
        Me.SeventhActionButton.Text = "EDIT"
        '
        'NinthLabel01
        '
        Me.NinthLabel01.Location = New System.Drawing.Point(17, 166)
        Me.NinthLabel01.Name = "NinthLabel01"
        Me.NinthLabel01.Size = New System.Drawing.Size(41, 23)
        Me.NinthLabel01.TabIndex = 30
        Me.NinthLabel01.Text = "TOP"
        '
        'NinthLabel02
        '
        Me.NinthLabel02.Location = New System.Drawing.Point(16, 69)
        Me.NinthLabel02.Name = "NinthLabel02"
        Me.NinthLabel02.Size = New System.Drawing.Size(57, 23)
        Me.NinthLabel02.TabIndex = 29
        Me.NinthLabel02.Text = "ALARM2"
        '
        'NinthLabel03
        '
        Me.NinthLabel03.Location = New System.Drawing.Point(16, 36)
        Me.NinthLabel03.Name = "NinthLabel03"
        Me.NinthLabel03.Size = New System.Drawing.Size(65, 23)
        Me.NinthLabel03.TabIndex = 28
        Me.NinthLabel03.Text = "BOTTOM"
        '
        'NinthLabel04
        '
        Me.NinthLabel04.Location = New System.Drawing.Point(17, 136)
        Me.NinthLabel04.Name = "NinthLabel04"
        Me.NinthLabel04.Size = New System.Drawing.Size(65, 23)
        Me.NinthLabel04.TabIndex = 27
        Me.NinthLabel04.Text = "ALARM1"
        '
        'NinthLabel05
        '
        Me.NinthLabel05.Location = New System.Drawing.Point(16, 103)
        Me.NinthLabel05.Name = "NinthLabel05"
        Me.NinthLabel05.Size = New System.Drawing.Size(57, 23)
        Me.NinthLabel05.TabIndex = 26
        Me.NinthLabel05.Text = StringTable.GetString(-1176785819)
        '
        'TenthGroupBox
        '
        Me.TenthGroupBox.BackColor = System.Drawing.Color.White
        Me.TenthGroupBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TenthGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TenthGroupBox.Location = New System.Drawing.Point(852, 491)
        Me.TenthGroupBox.Name = "TenthGroupBox"
        Me.TenthGroupBox.Size = New System.Drawing.Size(330, 60)
        Me.TenthGroupBox.TabIndex = 137
        Me.TenthGroupBox.Text = "SMS ALARM"
        Me.TenthGroupBox.Controls.Add(Me.OptionCheckBox32)
        Me.TenthGroupBox.Controls.Add(Me.OptionCheckBox33)
        '
        'OptionCheckBox32
        '
        Me.OptionCheckBox32.Location = New System.Drawing.Point(142, 23)
        Me.OptionCheckBox32.Name = "OptionCheckBox32"
        Me.OptionCheckBox32.Size = New System.Drawing.Size(181, 20)
        Me.OptionCheckBox32.TabIndex = 95
        Me.OptionCheckBox32.Text = "Pengirim SMS"
        '
        'OptionCheckBox33
        '
        Me.OptionCheckBox33.Location = New System.Drawing.Point(16, 23)
        Me.OptionCheckBox33.Name = "OptionCheckBox33"
        Me.OptionCheckBox33.Size = New System.Drawing.Size(120, 20)
        Me.OptionCheckBox33.TabIndex = 94
        Me.OptionCheckBox33.Text = "Pengirim SMS"
        '
        'EleventhGroupBox
        '
        Me.EleventhGroupBox.BackColor = System.Drawing.Color.White
        Me.EleventhGroupBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EleventhGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EleventhGroupBox.Location = New System.Drawing.Point(40, 175)
        Me.EleventhGroupBox.Name = "EleventhGroupBox"
        Me.EleventhGroupBox.Size = New System.Drawing.Size(400, 338)
        Me.EleventhGroupBox.TabIndex = 129
        Me.EleventhGroupBox.Text = "LOKASI DAN OUTPUT MONITORING"
        Me.EleventhGroupBox.Controls.Add(Me.EleventhLabel01)
        Me.EleventhGroupBox.Controls.Add(Me.EleventhTextBox)
        Me.EleventhGroupBox.Controls.Add(Me.EleventhLabel02)
        Me.EleventhGroupBox.Controls.Add(Me.SixthComboBox)
        Me.EleventhGroupBox.Controls.Add(Me.EleventhLabel03)
        Me.EleventhGroupBox.Controls.Add(Me.TwelfthTextBox)
        Me.EleventhGroupBox.Controls.Add(Me.TwelfthLabel01)
        Me.EleventhGroupBox.Controls.Add(Me.TwelfthLabel02)
        Me.EleventhGroupBox.Controls.Add(Me.SeventhComboBox)
        Me.EleventhGroupBox.Controls.Add(Me.EighthComboBox)
        Me.EleventhGroupBox.Controls.Add(Me.ThirteenthTextBox)
        Me.EleventhGroupBox.Controls.Add(Me.EighthActionButton)
        Me.EleventhGroupBox.Controls.Add(Me.NinthActionButton)
        Me.EleventhGroupBox.Controls.Add(Me.NinthComboBox)
        Me.EleventhGroupBox.Controls.Add(Me.TenthComboBox)
        Me.EleventhGroupBox.Controls.Add(Me.EleventhComboBox)
        Me.EleventhGroupBox.Controls.Add(Me.TenthActionButton)
        Me.EleventhGroupBox.Controls.Add(Me.ThirteenthLabel01)
        Me.EleventhGroupBox.Controls.Add(Me.ThirteenthLabel02)
        Me.EleventhGroupBox.Controls.Add(Me.ThirteenthLabel03)
        Me.EleventhGroupBox.Controls.Add(Me.ThirteenthLabel04)
        '
        'EleventhLabel01
        '
        Me.EleventhLabel01.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EleventhLabel01.Location = New System.Drawing.Point(16, 97)
        Me.EleventhLabel01.Name = "EleventhLabel01"
        Me.EleventhLabel01.Size = New System.Drawing.Size(104, 20)
        Me.EleventhLabel01.TabIndex = 142
        Me.EleventhLabel01.Text = "Nama Lokasi"
        '
        'EleventhTextBox
        '
        Me.EleventhTextBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EleventhTextBox.Location = New System.Drawing.Point(130, 95)
        Me.EleventhTextBox.Name = "EleventhTextBox"
        Me.EleventhTextBox.Size = New System.Drawing.Size(225, 23)
        Me.EleventhTextBox.TabIndex = 141
        '
        'EleventhLabel02
        '
        Me.EleventhLabel02.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EleventhLabel02.Location = New System.Drawing.Point(16, 168)
        Me.EleventhLabel02.Name = "EleventhLabel02"
        Me.EleventhLabel02.Size = New System.Drawing.Size(104, 20)
        Me.EleventhLabel02.TabIndex = 20
        Me.EleventhLabel02.Text = "Jenis Input"
        '
        'SixthComboBox
        '
        Me.SixthComboBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SixthComboBox.Location = New System.Drawing.Point(130, 164)
        Me.SixthComboBox.Name = "SixthComboBox"
        Me.SixthComboBox.Size = New System.Drawing.Size(137, 23)
        Me.SixthComboBox.TabIndex = 19
        '
        'EleventhLabel03
        '
        Me.EleventhLabel03.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EleventhLabel03.Location = New System.Drawing.Point(16, 234)
        Me.EleventhLabel03.Name = "EleventhLabel03"
        Me.EleventhLabel03.Size = New System.Drawing.Size(57, 20)
        Me.EleventhLabel03.TabIndex = 18
        Me.EleventhLabel03.Text = "Default"
        '
        'TwelfthTextBox
        '
        Me.TwelfthTextBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TwelfthTextBox.Location = New System.Drawing.Point(130, 230)
        Me.TwelfthTextBox.Name = "TwelfthTextBox"
        Me.TwelfthTextBox.Size = New System.Drawing.Size(225, 23)
        Me.TwelfthTextBox.TabIndex = 17
        '
        'TwelfthLabel01
        '
        Me.TwelfthLabel01.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TwelfthLabel01.Location = New System.Drawing.Point(16, 202)
        Me.TwelfthLabel01.Name = "TwelfthLabel01"
        Me.TwelfthLabel01.Size = New System.Drawing.Size(57, 20)
        Me.TwelfthLabel01.TabIndex = 16
        Me.TwelfthLabel01.Text = "Min Temp"
        '
        'TwelfthLabel02
        '
        Me.TwelfthLabel02.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TwelfthLabel02.Location = New System.Drawing.Point(16, 134)
        Me.TwelfthLabel02.Name = "TwelfthLabel02"
        Me.TwelfthLabel02.Size = New System.Drawing.Size(57, 20)
        Me.TwelfthLabel02.TabIndex = 15
        Me.TwelfthLabel02.Text = StringTable.GetString(-1176784715)
        '
        'SeventhComboBox
        '
        Me.SeventhComboBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeventhComboBox.Location = New System.Drawing.Point(130, 131)
        Me.SeventhComboBox.Name = "SeventhComboBox"
        Me.SeventhComboBox.Size = New System.Drawing.Size(137, 23)
        Me.SeventhComboBox.TabIndex = 14
        '
        'EighthComboBox
        '
        Me.EighthComboBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EighthComboBox.Location = New System.Drawing.Point(130, 197)
        Me.EighthComboBox.Name = "EighthComboBox"
        Me.EighthComboBox.Size = New System.Drawing.Size(137, 23)
        Me.EighthComboBox.TabIndex = 13
        '
        'ThirteenthTextBox
        '
        Me.ThirteenthTextBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirteenthTextBox.Location = New System.Drawing.Point(130, 263)
        Me.ThirteenthTextBox.Name = "ThirteenthTextBox"
        Me.ThirteenthTextBox.Size = New System.Drawing.Size(225, 23)
        Me.ThirteenthTextBox.TabIndex = 7
        '
        'EighthActionButton
        '
        Me.EighthActionButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EighthActionButton.FlatAppearance.BorderSize = 0
        Me.EighthActionButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EighthActionButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.EighthActionButton.Location = New System.Drawing.Point(305, 62)
        Me.EighthActionButton.Name = "EighthActionButton"
        Me.EighthActionButton.Size = New System.Drawing.Size(80, 29)
        Me.EighthActionButton.TabIndex = 6
        Me.EighthActionButton.Text = "EDIT"
        '
        'NinthActionButton
        '
        Me.NinthActionButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NinthActionButton.FlatAppearance.BorderSize = 0
        Me.NinthActionButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NinthActionButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.NinthActionButton.Location = New System.Drawing.Point(305, 296)
        Me.NinthActionButton.Name = "NinthActionButton"
        Me.NinthActionButton.Size = New System.Drawing.Size(80, 29)
        Me.NinthActionButton.TabIndex = 5
        Me.NinthActionButton.Text = "EDIT"
        '
        'NinthComboBox
        '
        Me.NinthComboBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NinthComboBox.Location = New System.Drawing.Point(115, 29)
        Me.NinthComboBox.Name = "NinthComboBox"
        Me.NinthComboBox.Size = New System.Drawing.Size(175, 23)
        Me.NinthComboBox.TabIndex = 4
        '
        'TenthComboBox
        '
        Me.TenthComboBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TenthComboBox.Location = New System.Drawing.Point(115, 62)
        Me.TenthComboBox.Name = "TenthComboBox"
        Me.TenthComboBox.Size = New System.Drawing.Size(175, 23)
        Me.TenthComboBox.TabIndex = 3
        '
        'EleventhComboBox
        '
        Me.EleventhComboBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EleventhComboBox.Location = New System.Drawing.Point(115, 296)
        Me.EleventhComboBox.Name = "EleventhComboBox"
        Me.EleventhComboBox.Size = New System.Drawing.Size(175, 23)
        Me.EleventhComboBox.TabIndex = 2
        '
        'TenthActionButton
        '
        Me.TenthActionButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TenthActionButton.FlatAppearance.BorderSize = 0
        Me.TenthActionButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TenthActionButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.TenthActionButton.Location = New System.Drawing.Point(305, 29)
        Me.TenthActionButton.Name = "TenthActionButton"
        Me.TenthActionButton.Size = New System.Drawing.Size(80, 29)
        Me.TenthActionButton.TabIndex = 1
        Me.TenthActionButton.Text = "EDIT"
        '
        'ThirteenthLabel01
        '
        Me.ThirteenthLabel01.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirteenthLabel01.Location = New System.Drawing.Point(16, 268)
        Me.ThirteenthLabel01.Name = "ThirteenthLabel01"
        Me.ThirteenthLabel01.Size = New System.Drawing.Size(57, 20)
        Me.ThirteenthLabel01.TabIndex = 11
        Me.ThirteenthLabel01.Text = "Password"
        '
        'ThirteenthLabel02
        '
        Me.ThirteenthLabel02.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirteenthLabel02.Location = New System.Drawing.Point(16, 301)
        Me.ThirteenthLabel02.Name = "ThirteenthLabel02"
        Me.ThirteenthLabel02.Size = New System.Drawing.Size(57, 20)
        Me.ThirteenthLabel02.TabIndex = 10
        Me.ThirteenthLabel02.Text = "UserName"
        '
        'ThirteenthLabel03
        '
        Me.ThirteenthLabel03.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirteenthLabel03.Location = New System.Drawing.Point(16, 65)
        Me.ThirteenthLabel03.Name = "ThirteenthLabel03"
        Me.ThirteenthLabel03.Size = New System.Drawing.Size(84, 20)
        Me.ThirteenthLabel03.TabIndex = 9
        Me.ThirteenthLabel03.Text = "NAMA KOMUNIKASI"
        '
        'ThirteenthLabel04
        '
        Me.ThirteenthLabel04.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirteenthLabel04.Location = New System.Drawing.Point(16, 30)
        Me.ThirteenthLabel04.Name = "ThirteenthLabel04"
        Me.ThirteenthLabel04.Size = New System.Drawing.Size(102, 20)
        Me.ThirteenthLabel04.TabIndex = 8
        Me.ThirteenthLabel04.Text = "Choose File"
        '
        'ModeTextBox
        '
        Me.ModeTextBox.Location = New System.Drawing.Point(1070, 12)
        Me.ModeTextBox.Name = "ModeTextBox"
        Me.ModeTextBox.Size = New System.Drawing.Size(17, 20)
        Me.ModeTextBox.TabIndex = 0
        Me.ModeTextBox.Visible = False
        '
        'ModeLabel
        '
        Me.ModeLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeLabel.Location = New System.Drawing.Point(1102, 12)
        Me.ModeLabel.Name = "ModeLabel"
        Me.ModeLabel.Size = New System.Drawing.Size(17, 17)
        Me.ModeLabel.TabIndex = 4
        Me.ModeLabel.Visible = False
        '
        'ModeDescriptionLabel
        '
        Me.ModeDescriptionLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeDescriptionLabel.Location = New System.Drawing.Point(1214, 12)
        Me.ModeDescriptionLabel.Name = "ModeDescriptionLabel"
        Me.ModeDescriptionLabel.Size = New System.Drawing.Size(17, 17)
        Me.ModeDescriptionLabel.TabIndex = 3
        Me.ModeDescriptionLabel.Visible = False
        '
        'ModeHintLabel
        '
        Me.ModeHintLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeHintLabel.Location = New System.Drawing.Point(1142, 12)
        Me.ModeHintLabel.Name = "ModeHintLabel"
        Me.ModeHintLabel.Size = New System.Drawing.Size(17, 17)
        Me.ModeHintLabel.TabIndex = 2
        Me.ModeHintLabel.Visible = False
        '
        'ModeNoteLabel
        '
        Me.ModeNoteLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeNoteLabel.Location = New System.Drawing.Point(1182, 12)
        Me.ModeNoteLabel.Name = "ModeNoteLabel"
        Me.ModeNoteLabel.Size = New System.Drawing.Size(17, 17)
        Me.ModeNoteLabel.TabIndex = 1
        Me.ModeNoteLabel.Visible = False
        '
        'OptionCheckBox01
        '
        Me.OptionCheckBox01.Location = New System.Drawing.Point(462, 540)
        Me.OptionCheckBox01.Name = "OptionCheckBox01"
        Me.OptionCheckBox01.Size = New System.Drawing.Size(150, 20)
        Me.OptionCheckBox01.TabIndex = 59
        '
        'DataOptionsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1234, 661)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "DataOptionsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.Controls.Add(Me.SecondGroupBox)
        Me.Controls.Add(Me.ModeGroupBox)
        Me.Controls.Add(Me.ButtonPanel)
        Me.Controls.Add(Me.ThirdGroupBox)
        Me.Controls.Add(Me.FourthGroupBox)
        Me.Controls.Add(Me.FifthGroupBox)
        Me.Controls.Add(Me.SixthGroupBox)
        Me.Controls.Add(Me.SeventhGroupBox)
        Me.Controls.Add(Me.EighthGroupBox)
        Me.Controls.Add(Me.NinthGroupBox)
        Me.Controls.Add(Me.TenthGroupBox)
        Me.Controls.Add(Me.EleventhGroupBox)
        Me.Controls.Add(Me.ModeTextBox)
        Me.Controls.Add(Me.ModeLabel)
        Me.Controls.Add(Me.ModeDescriptionLabel)
        Me.Controls.Add(Me.ModeHintLabel)
        Me.Controls.Add(Me.ModeNoteLabel)
        Me.Controls.Add(Me.OptionCheckBox01)
        Me.SecondGroupBox.ResumeLayout(False)
        Me.SecondGroupBox.PerformLayout()
        Me.ModeGroupBox.ResumeLayout(False)
        Me.ButtonPanel.ResumeLayout(False)
        Me.ThirdGroupBox.ResumeLayout(False)
        Me.FourthGroupBox.ResumeLayout(False)
        Me.FifthGroupBox.ResumeLayout(False)
        Me.SixthGroupBox.ResumeLayout(False)
        Me.SeventhGroupBox.ResumeLayout(False)
        Me.EighthGroupBox.ResumeLayout(False)
        Me.EighthGroupBox.PerformLayout()
        Me.NinthGroupBox.ResumeLayout(False)
        Me.TenthGroupBox.ResumeLayout(False)
        Me.EleventhGroupBox.ResumeLayout(False)
        Me.EleventhGroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
