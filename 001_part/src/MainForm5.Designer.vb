Partial Friend NotInheritable Class MainForm5
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Me.HelpToolTip = New System.Windows.Forms.ToolTip(Me._components)
        Me._mainTextBox = New System.Windows.Forms.TextBox
        Me._mainLabel = New System.Windows.Forms.Label
        Me._secondLabel = New System.Windows.Forms.Label
        Me._thirdLabel = New System.Windows.Forms.Label
        Me._fourthLabel = New System.Windows.Forms.Label
        Me._buttonPanel = New System.Windows.Forms.Panel
        Me._firstButton = New System.Windows.Forms.Button
        Me._secondButton = New System.Windows.Forms.Button
        Me._thirdButton = New System.Windows.Forms.Button
        Me._firstGroupMainCheck = New System.Windows.Forms.CheckBox
        Me._mainCheckBox = New System.Windows.Forms.CheckBox
        Me._firstGroupBox = New System.Windows.Forms.GroupBox
        Me._firstGroupCheckA = New System.Windows.Forms.CheckBox
        Me._firstGroupCheckB = New System.Windows.Forms.CheckBox
        Me._firstGroupCheckC = New System.Windows.Forms.CheckBox
        Me._firstGroupCheckD = New System.Windows.Forms.CheckBox
        Me._firstGroupCheckE = New System.Windows.Forms.CheckBox
        Me._firstGroupCheckF = New System.Windows.Forms.CheckBox
        Me._firstGroupCheckG = New System.Windows.Forms.CheckBox
        Me._secondGroupBox = New System.Windows.Forms.GroupBox
        Me._secondGroupCheckA = New System.Windows.Forms.CheckBox
        Me._secondGroupCheckB = New System.Windows.Forms.CheckBox
        Me._secondGroupCheckC = New System.Windows.Forms.CheckBox
        Me._secondGroupCheckD = New System.Windows.Forms.CheckBox
        Me._secondGroupCheckE = New System.Windows.Forms.CheckBox
        Me._secondGroupCheckF = New System.Windows.Forms.CheckBox
        Me._secondGroupCheckG = New System.Windows.Forms.CheckBox
        Me._secondGroupCheckH = New System.Windows.Forms.CheckBox
        Me._secondGroupCheckI = New System.Windows.Forms.CheckBox
        Me._secondGroupCheckJ = New System.Windows.Forms.CheckBox
        Me._secondGroupCheckK = New System.Windows.Forms.CheckBox
        Me._secondGroupCheckL = New System.Windows.Forms.CheckBox
        Me._thirdGroupBox = New System.Windows.Forms.GroupBox
        Me._thirdGroupCheckA = New System.Windows.Forms.CheckBox
        Me._thirdGroupCheckB = New System.Windows.Forms.CheckBox
        Me._thirdGroupCheckC = New System.Windows.Forms.CheckBox
        Me._thirdGroupCheckD = New System.Windows.Forms.CheckBox
        Me._fourthGroupBox = New System.Windows.Forms.GroupBox
        Me._fourthGroupCheckA = New System.Windows.Forms.CheckBox
        Me._fourthGroupCheckB = New System.Windows.Forms.CheckBox
        Me._fourthGroupCheckC = New System.Windows.Forms.CheckBox
        Me._fifthGroupBox = New System.Windows.Forms.GroupBox
        Me._fifthGroupCheckA = New System.Windows.Forms.CheckBox
        Me._fifthGroupCheckB = New System.Windows.Forms.CheckBox
        Me._fifthGroupCheckC = New System.Windows.Forms.CheckBox
        Me._sixthGroupBox = New System.Windows.Forms.GroupBox
        Me._sixthGroupTextA = New System.Windows.Forms.TextBox
        Me._sixthGroupTextB = New System.Windows.Forms.TextBox
        Me._sixthGroupTextC = New System.Windows.Forms.TextBox
        Me._sixthGroupTextD = New System.Windows.Forms.TextBox
        Me._sixthGroupTextE = New System.Windows.Forms.TextBox
        Me._sixthGroupLabelA = New System.Windows.Forms.Label
        Me._sixthGroupLabelB = New System.Windows.Forms.Label
        Me._sixthGroupLabelC = New System.Windows.Forms.Label
        Me._sixthGroupLabelD = New System.Windows.Forms.Label
        Me._sixthGroupLabelE = New System.Windows.Forms.Label
        Me._seventhGroupBox = New System.Windows.Forms.GroupBox
        Me._seventhGroupComboA = New System.Windows.Forms.ComboBox
        Me._seventhGroupComboB = New System.Windows.Forms.ComboBox
        Me._seventhGroupComboC = New System.Windows.Forms.ComboBox
        Me._seventhGroupComboD = New System.Windows.Forms.ComboBox
        Me._seventhGroupComboE = New System.Windows.Forms.ComboBox
        Me._seventhGroupButtonA = New System.Windows.Forms.Button
        Me._seventhGroupButtonB = New System.Windows.Forms.Button
        Me._seventhGroupButtonC = New System.Windows.Forms.Button
        Me._seventhGroupButtonD = New System.Windows.Forms.Button
        Me._seventhGroupLabelA = New System.Windows.Forms.Label
        Me._seventhGroupLabelB = New System.Windows.Forms.Label
        Me._seventhGroupLabelC = New System.Windows.Forms.Label
        Me._seventhGroupLabelD = New System.Windows.Forms.Label
        Me._seventhGroupLabelE = New System.Windows.Forms.Label
        Me._eighthGroupBox = New System.Windows.Forms.GroupBox
        Me._eighthGroupCheckA = New System.Windows.Forms.CheckBox
        Me._eighthGroupCheckB = New System.Windows.Forms.CheckBox
        Me._ninthGroupBox = New System.Windows.Forms.GroupBox
        Me._ninthGroupTextA = New System.Windows.Forms.TextBox
        Me._ninthGroupTextB = New System.Windows.Forms.TextBox
        Me._ninthGroupTextC = New System.Windows.Forms.TextBox
        Me._ninthGroupLabelA = New System.Windows.Forms.Label
        Me._ninthGroupLabelB = New System.Windows.Forms.Label
        Me._ninthGroupLabelC = New System.Windows.Forms.Label
        Me._tenthGroupBox = New System.Windows.Forms.GroupBox
        Me._tenthGroupRadioA = New System.Windows.Forms.RadioButton
        Me._tenthGroupRadioB = New System.Windows.Forms.RadioButton
        Me._eleventhGroupBox = New System.Windows.Forms.GroupBox
        Me._eleventhGroupLabelA = New System.Windows.Forms.Label
        Me._eleventhGroupTextA = New System.Windows.Forms.TextBox
        Me._eleventhGroupLabelB = New System.Windows.Forms.Label
        Me._eleventhGroupComboA = New System.Windows.Forms.ComboBox
        Me._eleventhGroupLabelC = New System.Windows.Forms.Label
        Me._eleventhGroupTextB = New System.Windows.Forms.TextBox
        Me._eleventhGroupLabelD = New System.Windows.Forms.Label
        Me._eleventhGroupLabelE = New System.Windows.Forms.Label
        Me._eleventhGroupComboB = New System.Windows.Forms.ComboBox
        Me._eleventhGroupComboC = New System.Windows.Forms.ComboBox
        Me._eleventhGroupTextC = New System.Windows.Forms.TextBox
        Me._eleventhGroupButtonA = New System.Windows.Forms.Button
        Me._eleventhGroupButtonB = New System.Windows.Forms.Button
        Me._eleventhGroupComboD = New System.Windows.Forms.ComboBox
        Me._eleventhGroupComboE = New System.Windows.Forms.ComboBox
        Me._eleventhGroupComboF = New System.Windows.Forms.ComboBox
        Me._eleventhGroupButtonC = New System.Windows.Forms.Button
        Me._eleventhGroupLabelF = New System.Windows.Forms.Label
        Me._eleventhGroupLabelG = New System.Windows.Forms.Label
        Me._eleventhGroupLabelH = New System.Windows.Forms.Label
        Me._eleventhGroupLabelI = New System.Windows.Forms.Label
        Me._buttonPanel.SuspendLayout()
        Me._firstGroupBox.SuspendLayout()
        Me._secondGroupBox.SuspendLayout()
        Me._thirdGroupBox.SuspendLayout()
        Me._fourthGroupBox.SuspendLayout()
        Me._fifthGroupBox.SuspendLayout()
        Me._sixthGroupBox.SuspendLayout()
        Me._seventhGroupBox.SuspendLayout()
        Me._eighthGroupBox.SuspendLayout()
        Me._ninthGroupBox.SuspendLayout()
        Me._tenthGroupBox.SuspendLayout()
        Me._eleventhGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        '_mainTextBox
        '
        Me._mainTextBox.Location = New System.Drawing.Point(1070, 12)
        Me._mainTextBox.Name = "_mainTextBox"
        Me._mainTextBox.Size = New System.Drawing.Size(17, 20)
        Me._mainTextBox.TabIndex = 0
        Me._mainTextBox.Visible = False
        '
        '_mainLabel
        '
        Me._mainLabel.Location = New System.Drawing.Point(1102, 12)
        Me._mainLabel.Name = "_mainLabel"
        Me._mainLabel.Size = New System.Drawing.Size(17, 17)
        Me._mainLabel.TabIndex = 4
        Me._mainLabel.Visible = False
        '
        '_secondLabel
        '
        Me._secondLabel.Location = New System.Drawing.Point(1214, 12)
        Me._secondLabel.Name = "_secondLabel"
        Me._secondLabel.Size = New System.Drawing.Size(17, 17)
        Me._secondLabel.TabIndex = 3
        Me._secondLabel.Visible = False
        '
        '_thirdLabel
        '
        Me._thirdLabel.Location = New System.Drawing.Point(1142, 12)
        Me._thirdLabel.Name = "_thirdLabel"
        Me._thirdLabel.Size = New System.Drawing.Size(17, 17)
        Me._thirdLabel.TabIndex = 2
        Me._thirdLabel.Visible = False
        '
        '_fourthLabel
        '
        Me._fourthLabel.Location = New System.Drawing.Point(1182, 12)
        Me._fourthLabel.Name = "_fourthLabel"
        Me._fourthLabel.Size = New System.Drawing.Size(17, 17)
        Me._fourthLabel.TabIndex = 1
        Me._fourthLabel.Visible = False
        '
        '_buttonPanel
        '
        Me._buttonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._buttonPanel.Controls.Add(Me._firstButton)
        Me._buttonPanel.Controls.Add(Me._secondButton)
        Me._buttonPanel.Controls.Add(Me._thirdButton)
        Me._buttonPanel.Controls.Add(Me._firstGroupMainCheck)
        Me._buttonPanel.Controls.Add(Me._mainCheckBox)
        Me._buttonPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me._buttonPanel.Location = New System.Drawing.Point(0, 592)
        Me._buttonPanel.Name = "_buttonPanel"
        Me._buttonPanel.Size = New System.Drawing.Size(1234, 69)
        Me._buttonPanel.TabIndex = 92
        '
        '_firstButton
        '
        Me._firstButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._firstButton.Location = New System.Drawing.Point(322, 10)
        Me._firstButton.Name = "_firstButton"
        Me._firstButton.Size = New System.Drawing.Size(150, 46)
        Me._firstButton.TabIndex = 123
        Me._firstButton.Text = "BATAL"
        '
        '_secondButton
        '
        Me._secondButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._secondButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._secondButton.Location = New System.Drawing.Point(10, 10)
        Me._secondButton.Name = "_secondButton"
        Me._secondButton.Size = New System.Drawing.Size(150, 46)
        Me._secondButton.TabIndex = 68
        Me._secondButton.Text = "SETUP"
        '
        '_thirdButton
        '
        Me._thirdButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._thirdButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._thirdButton.Location = New System.Drawing.Point(166, 10)
        Me._thirdButton.Name = "_thirdButton"
        Me._thirdButton.Size = New System.Drawing.Size(150, 46)
        Me._thirdButton.TabIndex = 67
        Me._thirdButton.Text = "SIMPAN"
        '
        '_firstGroupMainCheck
        '
        Me._firstGroupMainCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._firstGroupMainCheck.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._firstGroupMainCheck.Location = New System.Drawing.Point(716, 25)
        Me._firstGroupMainCheck.Name = "_firstGroupMainCheck"
        Me._firstGroupMainCheck.Size = New System.Drawing.Size(145, 29)
        Me._firstGroupMainCheck.TabIndex = 65
        Me._firstGroupMainCheck.Text = "Program Komunikasi"
        '
        '_mainCheckBox
        '
        Me._mainCheckBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._mainCheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._mainCheckBox.Location = New System.Drawing.Point(870, 25)
        Me._mainCheckBox.Name = "_mainCheckBox"
        Me._mainCheckBox.Size = New System.Drawing.Size(145, 29)
        Me._mainCheckBox.TabIndex = 66
        '
        '_firstGroupBox
        '
        Me._firstGroupBox.BackColor = System.Drawing.Color.White
        Me._firstGroupBox.Controls.Add(Me._firstGroupCheckA)
        Me._firstGroupBox.Controls.Add(Me._firstGroupCheckB)
        Me._firstGroupBox.Controls.Add(Me._firstGroupCheckC)
        Me._firstGroupBox.Controls.Add(Me._firstGroupCheckD)
        Me._firstGroupBox.Controls.Add(Me._firstGroupCheckE)
        Me._firstGroupBox.Controls.Add(Me._firstGroupCheckF)
        Me._firstGroupBox.Controls.Add(Me._firstGroupCheckG)
        Me._firstGroupBox.Location = New System.Drawing.Point(446, 186)
        Me._firstGroupBox.Name = "_firstGroupBox"
        Me._firstGroupBox.Size = New System.Drawing.Size(400, 104)
        Me._firstGroupBox.TabIndex = 134
        Me._firstGroupBox.Text = "Grafik Short"
        '
        '_firstGroupCheckA
        '
        Me._firstGroupCheckA.Location = New System.Drawing.Point(16, 32)
        Me._firstGroupCheckA.Name = "_firstGroupCheckA"
        Me._firstGroupCheckA.Size = New System.Drawing.Size(90, 27)
        Me._firstGroupCheckA.TabIndex = 51
        Me._firstGroupCheckA.Text = "IC SUM"
        '
        '_firstGroupCheckB
        '
        Me._firstGroupCheckB.Location = New System.Drawing.Point(208, 30)
        Me._firstGroupCheckB.Name = "_firstGroupCheckB"
        Me._firstGroupCheckB.Size = New System.Drawing.Size(89, 23)
        Me._firstGroupCheckB.TabIndex = 50
        Me._firstGroupCheckB.Text = "PREC"
        '
        '_firstGroupCheckC
        '
        Me._firstGroupCheckC.Location = New System.Drawing.Point(112, 32)
        Me._firstGroupCheckC.Name = "_firstGroupCheckC"
        Me._firstGroupCheckC.Size = New System.Drawing.Size(73, 23)
        Me._firstGroupCheckC.TabIndex = 49
        Me._firstGroupCheckC.Text = "TEMPERATUR"
        '
        '_firstGroupCheckD
        '
        Me._firstGroupCheckD.Location = New System.Drawing.Point(16, 63)
        Me._firstGroupCheckD.Name = "_firstGroupCheckD"
        Me._firstGroupCheckD.Size = New System.Drawing.Size(89, 23)
        Me._firstGroupCheckD.TabIndex = 48
        Me._firstGroupCheckD.Text = "MOISTURE"
        '
        '_firstGroupCheckE
        '
        Me._firstGroupCheckE.Location = New System.Drawing.Point(304, 29)
        Me._firstGroupCheckE.Name = "_firstGroupCheckE"
        Me._firstGroupCheckE.Size = New System.Drawing.Size(73, 23)
        Me._firstGroupCheckE.TabIndex = 47
        Me._firstGroupCheckE.Text = "KETERANGAN"
        '
        '_firstGroupCheckF
        '
        Me._firstGroupCheckF.Location = New System.Drawing.Point(208, 63)
        Me._firstGroupCheckF.Name = "_firstGroupCheckF"
        Me._firstGroupCheckF.Size = New System.Drawing.Size(65, 23)
        Me._firstGroupCheckF.TabIndex = 46
        Me._firstGroupCheckF.Text = "IC NI"
        '
        '_firstGroupCheckG
        '
        Me._firstGroupCheckG.Location = New System.Drawing.Point(112, 63)
        Me._firstGroupCheckG.Name = "_firstGroupCheckG"
        Me._firstGroupCheckG.Size = New System.Drawing.Size(81, 23)
        Me._firstGroupCheckG.TabIndex = 45
        Me._firstGroupCheckG.Text = "Hari"
        '
        '_secondGroupBox
        '
        Me._secondGroupBox.BackColor = System.Drawing.Color.White
        Me._secondGroupBox.Controls.Add(Me._secondGroupCheckA)
        Me._secondGroupBox.Controls.Add(Me._secondGroupCheckB)
        Me._secondGroupBox.Controls.Add(Me._secondGroupCheckC)
        Me._secondGroupBox.Controls.Add(Me._secondGroupCheckD)
        Me._secondGroupBox.Controls.Add(Me._secondGroupCheckE)
        Me._secondGroupBox.Controls.Add(Me._secondGroupCheckF)
        Me._secondGroupBox.Controls.Add(Me._secondGroupCheckG)
        Me._secondGroupBox.Controls.Add(Me._secondGroupCheckH)
        Me._secondGroupBox.Controls.Add(Me._secondGroupCheckI)
        Me._secondGroupBox.Controls.Add(Me._secondGroupCheckJ)
        Me._secondGroupBox.Controls.Add(Me._secondGroupCheckK)
        Me._secondGroupBox.Controls.Add(Me._secondGroupCheckL)
        Me._secondGroupBox.Location = New System.Drawing.Point(446, 40)
        Me._secondGroupBox.Name = "_secondGroupBox"
        Me._secondGroupBox.Size = New System.Drawing.Size(400, 138)
        Me._secondGroupBox.TabIndex = 133
        Me._secondGroupBox.Text = "CHECKBOX LOKASI"
        '
        '_secondGroupCheckA
        '
        Me._secondGroupCheckA.Location = New System.Drawing.Point(304, 32)
        Me._secondGroupCheckA.Name = "_secondGroupCheckA"
        Me._secondGroupCheckA.Size = New System.Drawing.Size(90, 27)
        Me._secondGroupCheckA.TabIndex = 35
        Me._secondGroupCheckA.Text = "JENIS LIMBAH"
        '
        '_secondGroupCheckB
        '
        Me._secondGroupCheckB.Location = New System.Drawing.Point(16, 63)
        Me._secondGroupCheckB.Name = "_secondGroupCheckB"
        Me._secondGroupCheckB.Size = New System.Drawing.Size(90, 27)
        Me._secondGroupCheckB.TabIndex = 43
        Me._secondGroupCheckB.Text = "BUKA TUTUP"
        '
        '_secondGroupCheckC
        '
        Me._secondGroupCheckC.Location = New System.Drawing.Point(112, 96)
        Me._secondGroupCheckC.Name = "_secondGroupCheckC"
        Me._secondGroupCheckC.Size = New System.Drawing.Size(90, 27)
        Me._secondGroupCheckC.TabIndex = 42
        Me._secondGroupCheckC.Text = "MISTING"
        '
        '_secondGroupCheckD
        '
        Me._secondGroupCheckD.Location = New System.Drawing.Point(112, 63)
        Me._secondGroupCheckD.Name = "_secondGroupCheckD"
        Me._secondGroupCheckD.Size = New System.Drawing.Size(90, 27)
        Me._secondGroupCheckD.TabIndex = 41
        Me._secondGroupCheckD.Text = "SUARA"
        '
        '_secondGroupCheckE
        '
        Me._secondGroupCheckE.Location = New System.Drawing.Point(112, 32)
        Me._secondGroupCheckE.Name = "_secondGroupCheckE"
        Me._secondGroupCheckE.Size = New System.Drawing.Size(90, 27)
        Me._secondGroupCheckE.TabIndex = 40
        Me._secondGroupCheckE.Text = "LAMPU"
        '
        '_secondGroupCheckF
        '
        Me._secondGroupCheckF.Location = New System.Drawing.Point(208, 96)
        Me._secondGroupCheckF.Name = "_secondGroupCheckF"
        Me._secondGroupCheckF.Size = New System.Drawing.Size(90, 27)
        Me._secondGroupCheckF.TabIndex = 39
        Me._secondGroupCheckF.Text = "JENIS KIPAS"
        '
        '_secondGroupCheckG
        '
        Me._secondGroupCheckG.Location = New System.Drawing.Point(16, 96)
        Me._secondGroupCheckG.Name = "_secondGroupCheckG"
        Me._secondGroupCheckG.Size = New System.Drawing.Size(90, 27)
        Me._secondGroupCheckG.TabIndex = 38
        Me._secondGroupCheckG.Text = "PEMANAS"
        '
        '_secondGroupCheckH
        '
        Me._secondGroupCheckH.Location = New System.Drawing.Point(208, 32)
        Me._secondGroupCheckH.Name = "_secondGroupCheckH"
        Me._secondGroupCheckH.Size = New System.Drawing.Size(90, 27)
        Me._secondGroupCheckH.TabIndex = 37
        Me._secondGroupCheckH.Text = "CURTAIN"
        '
        '_secondGroupCheckI
        '
        Me._secondGroupCheckI.Location = New System.Drawing.Point(208, 63)
        Me._secondGroupCheckI.Name = "_secondGroupCheckI"
        Me._secondGroupCheckI.Size = New System.Drawing.Size(90, 27)
        Me._secondGroupCheckI.TabIndex = 36
        Me._secondGroupCheckI.Text = StringTable.GetString(-1176794085)
        '
        '_secondGroupCheckJ
        '
        Me._secondGroupCheckJ.Location = New System.Drawing.Point(16, 32)
        Me._secondGroupCheckJ.Name = "_secondGroupCheckJ"
        Me._secondGroupCheckJ.Size = New System.Drawing.Size(90, 27)
        Me._secondGroupCheckJ.TabIndex = 34
        Me._secondGroupCheckJ.Text = "LAMPU"
        '
        '_secondGroupCheckK
        '
        Me._secondGroupCheckK.Location = New System.Drawing.Point(304, 63)
        Me._secondGroupCheckK.Name = "_secondGroupCheckK"
        Me._secondGroupCheckK.Size = New System.Drawing.Size(90, 27)
        Me._secondGroupCheckK.TabIndex = 33
        Me._secondGroupCheckK.Text = StringTable.GetString(-1176793646)
        '
        '_secondGroupCheckL
        '
        Me._secondGroupCheckL.Location = New System.Drawing.Point(304, 96)
        Me._secondGroupCheckL.Name = "_secondGroupCheckL"
        Me._secondGroupCheckL.Size = New System.Drawing.Size(90, 27)
        Me._secondGroupCheckL.TabIndex = 32
        Me._secondGroupCheckL.Text = "LIMBAH"
        '
        '_thirdGroupBox
        '
        Me._thirdGroupBox.BackColor = System.Drawing.Color.White
        Me._thirdGroupBox.Controls.Add(Me._thirdGroupCheckA)
        Me._thirdGroupBox.Controls.Add(Me._thirdGroupCheckB)
        Me._thirdGroupBox.Controls.Add(Me._thirdGroupCheckC)
        Me._thirdGroupBox.Controls.Add(Me._thirdGroupCheckD)
        Me._thirdGroupBox.Location = New System.Drawing.Point(446, 447)
        Me._thirdGroupBox.Name = "_thirdGroupBox"
        Me._thirdGroupBox.Size = New System.Drawing.Size(400, 69)
        Me._thirdGroupBox.TabIndex = 132
        Me._thirdGroupBox.Text = "Grafik Update"
        '
        '_thirdGroupCheckA
        '
        Me._thirdGroupCheckA.Location = New System.Drawing.Point(16, 28)
        Me._thirdGroupCheckA.Name = "_thirdGroupCheckA"
        Me._thirdGroupCheckA.Size = New System.Drawing.Size(97, 20)
        Me._thirdGroupCheckA.TabIndex = 70
        Me._thirdGroupCheckA.Text = "Minimum"
        '
        '_thirdGroupCheckB
        '
        Me._thirdGroupCheckB.Location = New System.Drawing.Point(116, 28)
        Me._thirdGroupCheckB.Name = "_thirdGroupCheckB"
        Me._thirdGroupCheckB.Size = New System.Drawing.Size(89, 20)
        Me._thirdGroupCheckB.TabIndex = 69
        Me._thirdGroupCheckB.Text = "Maximum"
        '
        '_thirdGroupCheckC
        '
        Me._thirdGroupCheckC.Location = New System.Drawing.Point(208, 28)
        Me._thirdGroupCheckC.Name = "_thirdGroupCheckC"
        Me._thirdGroupCheckC.Size = New System.Drawing.Size(89, 20)
        Me._thirdGroupCheckC.TabIndex = 68
        Me._thirdGroupCheckC.Text = "Rata-Rata"
        '
        '_thirdGroupCheckD
        '
        Me._thirdGroupCheckD.Location = New System.Drawing.Point(299, 28)
        Me._thirdGroupCheckD.Name = "_thirdGroupCheckD"
        Me._thirdGroupCheckD.Size = New System.Drawing.Size(97, 20)
        Me._thirdGroupCheckD.TabIndex = 67
        Me._thirdGroupCheckD.Text = "Luwet"
        Me._thirdGroupCheckD.Visible = False
        '
        '_fourthGroupBox
        '
        Me._fourthGroupBox.BackColor = System.Drawing.Color.White
        Me._fourthGroupBox.Controls.Add(Me._fourthGroupCheckA)
        Me._fourthGroupBox.Controls.Add(Me._fourthGroupCheckB)
        Me._fourthGroupBox.Controls.Add(Me._fourthGroupCheckC)
        Me._fourthGroupBox.Location = New System.Drawing.Point(446, 372)
        Me._fourthGroupBox.Name = "_fourthGroupBox"
        Me._fourthGroupBox.Size = New System.Drawing.Size(400, 69)
        Me._fourthGroupBox.TabIndex = 131
        Me._fourthGroupBox.Text = "Send Program"
        '
        '_fourthGroupCheckA
        '
        Me._fourthGroupCheckA.Location = New System.Drawing.Point(16, 28)
        Me._fourthGroupCheckA.Name = "_fourthGroupCheckA"
        Me._fourthGroupCheckA.Size = New System.Drawing.Size(89, 20)
        Me._fourthGroupCheckA.TabIndex = 59
        Me._fourthGroupCheckA.Text = "Milisecond"
        '
        '_fourthGroupCheckB
        '
        Me._fourthGroupCheckB.Location = New System.Drawing.Point(112, 28)
        Me._fourthGroupCheckB.Name = "_fourthGroupCheckB"
        Me._fourthGroupCheckB.Size = New System.Drawing.Size(73, 20)
        Me._fourthGroupCheckB.TabIndex = 58
        Me._fourthGroupCheckB.Text = "Jam"
        '
        '_fourthGroupCheckC
        '
        Me._fourthGroupCheckC.Location = New System.Drawing.Point(192, 28)
        Me._fourthGroupCheckC.Name = "_fourthGroupCheckC"
        Me._fourthGroupCheckC.Size = New System.Drawing.Size(89, 20)
        Me._fourthGroupCheckC.TabIndex = 57
        Me._fourthGroupCheckC.Text = "Sinyal"
        '
        '_fifthGroupBox
        '
        Me._fifthGroupBox.BackColor = System.Drawing.Color.White
        Me._fifthGroupBox.Controls.Add(Me._fifthGroupCheckA)
        Me._fifthGroupBox.Controls.Add(Me._fifthGroupCheckB)
        Me._fifthGroupBox.Controls.Add(Me._fifthGroupCheckC)
        Me._fifthGroupBox.Location = New System.Drawing.Point(446, 296)
        Me._fifthGroupBox.Name = "_fifthGroupBox"
        Me._fifthGroupBox.Size = New System.Drawing.Size(400, 69)
        Me._fifthGroupBox.TabIndex = 130
        Me._fifthGroupBox.Text = "Grafik Long"
        '
        '_fifthGroupCheckA
        '
        Me._fifthGroupCheckA.Location = New System.Drawing.Point(16, 28)
        Me._fifthGroupCheckA.Name = "_fifthGroupCheckA"
        Me._fifthGroupCheckA.Size = New System.Drawing.Size(89, 20)
        Me._fifthGroupCheckA.TabIndex = 55
        Me._fifthGroupCheckA.Text = "Hari"
        '
        '_fifthGroupCheckB
        '
        Me._fifthGroupCheckB.Location = New System.Drawing.Point(112, 28)
        Me._fifthGroupCheckB.Name = "_fifthGroupCheckB"
        Me._fifthGroupCheckB.Size = New System.Drawing.Size(73, 20)
        Me._fifthGroupCheckB.TabIndex = 54
        Me._fifthGroupCheckB.Text = "Bulan"
        '
        '_fifthGroupCheckC
        '
        Me._fifthGroupCheckC.Location = New System.Drawing.Point(192, 28)
        Me._fifthGroupCheckC.Name = "_fifthGroupCheckC"
        Me._fifthGroupCheckC.Size = New System.Drawing.Size(89, 20)
        Me._fifthGroupCheckC.TabIndex = 53
        Me._fifthGroupCheckC.Text = "Minggu"
        '
        '_sixthGroupBox
        '
        Me._sixthGroupBox.BackColor = System.Drawing.Color.White
        Me._sixthGroupBox.Controls.Add(Me._sixthGroupTextA)
        Me._sixthGroupBox.Controls.Add(Me._sixthGroupTextB)
        Me._sixthGroupBox.Controls.Add(Me._sixthGroupTextC)
        Me._sixthGroupBox.Controls.Add(Me._sixthGroupTextD)
        Me._sixthGroupBox.Controls.Add(Me._sixthGroupTextE)
        Me._sixthGroupBox.Controls.Add(Me._sixthGroupLabelA)
        Me._sixthGroupBox.Controls.Add(Me._sixthGroupLabelB)
        Me._sixthGroupBox.Controls.Add(Me._sixthGroupLabelC)
        Me._sixthGroupBox.Controls.Add(Me._sixthGroupLabelD)
        Me._sixthGroupBox.Controls.Add(Me._sixthGroupLabelE)
        Me._sixthGroupBox.Location = New System.Drawing.Point(852, 260)
        Me._sixthGroupBox.Name = "_sixthGroupBox"
        Me._sixthGroupBox.Size = New System.Drawing.Size(330, 225)
        Me._sixthGroupBox.TabIndex = 136
        Me._sixthGroupBox.Text = "INPUT ALARM"
        '
        '_sixthGroupTextA
        '
        Me._sixthGroupTextA.Location = New System.Drawing.Point(88, 43)
        Me._sixthGroupTextA.Name = "_sixthGroupTextA"
        Me._sixthGroupTextA.Size = New System.Drawing.Size(209, 16)
        Me._sixthGroupTextA.TabIndex = 10
        '
        '_sixthGroupTextB
        '
        Me._sixthGroupTextB.Location = New System.Drawing.Point(88, 76)
        Me._sixthGroupTextB.Name = "_sixthGroupTextB"
        Me._sixthGroupTextB.Size = New System.Drawing.Size(209, 16)
        Me._sixthGroupTextB.TabIndex = 9
        '
        '_sixthGroupTextC
        '
        Me._sixthGroupTextC.Location = New System.Drawing.Point(88, 109)
        Me._sixthGroupTextC.Name = "_sixthGroupTextC"
        Me._sixthGroupTextC.Size = New System.Drawing.Size(209, 16)
        Me._sixthGroupTextC.TabIndex = 8
        '
        '_sixthGroupTextD
        '
        Me._sixthGroupTextD.Location = New System.Drawing.Point(88, 142)
        Me._sixthGroupTextD.Name = "_sixthGroupTextD"
        Me._sixthGroupTextD.Size = New System.Drawing.Size(209, 16)
        Me._sixthGroupTextD.TabIndex = 7
        '
        '_sixthGroupTextE
        '
        Me._sixthGroupTextE.Location = New System.Drawing.Point(88, 175)
        Me._sixthGroupTextE.Name = "_sixthGroupTextE"
        Me._sixthGroupTextE.Size = New System.Drawing.Size(209, 16)
        Me._sixthGroupTextE.TabIndex = 6
        '
        '_sixthGroupLabelA
        '
        Me._sixthGroupLabelA.Location = New System.Drawing.Point(17, 177)
        Me._sixthGroupLabelA.Name = "_sixthGroupLabelA"
        Me._sixthGroupLabelA.Size = New System.Drawing.Size(41, 23)
        Me._sixthGroupLabelA.TabIndex = 15
        Me._sixthGroupLabelA.Text = "TOP"
        '
        '_sixthGroupLabelB
        '
        Me._sixthGroupLabelB.Location = New System.Drawing.Point(16, 78)
        Me._sixthGroupLabelB.Name = "_sixthGroupLabelB"
        Me._sixthGroupLabelB.Size = New System.Drawing.Size(57, 23)
        Me._sixthGroupLabelB.TabIndex = 14
        Me._sixthGroupLabelB.Text = "ALARM2"
        '
        '_sixthGroupLabelC
        '
        Me._sixthGroupLabelC.Location = New System.Drawing.Point(16, 45)
        Me._sixthGroupLabelC.Name = "_sixthGroupLabelC"
        Me._sixthGroupLabelC.Size = New System.Drawing.Size(65, 23)
        Me._sixthGroupLabelC.TabIndex = 13
        Me._sixthGroupLabelC.Text = "BOTTOM"
        '
        '_sixthGroupLabelD
        '
        Me._sixthGroupLabelD.Location = New System.Drawing.Point(16, 144)
        Me._sixthGroupLabelD.Name = "_sixthGroupLabelD"
        Me._sixthGroupLabelD.Size = New System.Drawing.Size(65, 23)
        Me._sixthGroupLabelD.TabIndex = 12
        Me._sixthGroupLabelD.Text = "ALARM1"
        '
        '_sixthGroupLabelE
        '
        Me._sixthGroupLabelE.Location = New System.Drawing.Point(17, 111)
        Me._sixthGroupLabelE.Name = "_sixthGroupLabelE"
        Me._sixthGroupLabelE.Size = New System.Drawing.Size(57, 23)
        Me._sixthGroupLabelE.TabIndex = 11
        Me._sixthGroupLabelE.Text = StringTable.GetString(-1176785819)
        '
        '_seventhGroupBox
        '
        Me._seventhGroupBox.BackColor = System.Drawing.Color.White
        Me._seventhGroupBox.Controls.Add(Me._seventhGroupComboA)
        Me._seventhGroupBox.Controls.Add(Me._seventhGroupComboB)
        Me._seventhGroupBox.Controls.Add(Me._seventhGroupComboC)
        Me._seventhGroupBox.Controls.Add(Me._seventhGroupComboD)
        Me._seventhGroupBox.Controls.Add(Me._seventhGroupComboE)
        Me._seventhGroupBox.Controls.Add(Me._seventhGroupButtonA)
        Me._seventhGroupBox.Controls.Add(Me._seventhGroupButtonB)
        Me._seventhGroupBox.Controls.Add(Me._seventhGroupButtonC)
        Me._seventhGroupBox.Controls.Add(Me._seventhGroupButtonD)
        Me._seventhGroupBox.Controls.Add(Me._seventhGroupLabelA)
        Me._seventhGroupBox.Controls.Add(Me._seventhGroupLabelB)
        Me._seventhGroupBox.Controls.Add(Me._seventhGroupLabelC)
        Me._seventhGroupBox.Controls.Add(Me._seventhGroupLabelD)
        Me._seventhGroupBox.Controls.Add(Me._seventhGroupLabelE)
        Me._seventhGroupBox.Location = New System.Drawing.Point(852, 40)
        Me._seventhGroupBox.Name = "_seventhGroupBox"
        Me._seventhGroupBox.Size = New System.Drawing.Size(330, 214)
        Me._seventhGroupBox.TabIndex = 135
        Me._seventhGroupBox.Text = "NAMA LOKASI OUTPUT"
        '
        '_seventhGroupComboA
        '
        Me._seventhGroupComboA.Location = New System.Drawing.Point(88, 164)
        Me._seventhGroupComboA.Name = "_seventhGroupComboA"
        Me._seventhGroupComboA.Size = New System.Drawing.Size(137, 23)
        Me._seventhGroupComboA.TabIndex = 25
        '
        '_seventhGroupComboB
        '
        Me._seventhGroupComboB.Location = New System.Drawing.Point(88, 65)
        Me._seventhGroupComboB.Name = "_seventhGroupComboB"
        Me._seventhGroupComboB.Size = New System.Drawing.Size(137, 23)
        Me._seventhGroupComboB.TabIndex = 24
        '
        '_seventhGroupComboC
        '
        Me._seventhGroupComboC.Location = New System.Drawing.Point(88, 131)
        Me._seventhGroupComboC.Name = "_seventhGroupComboC"
        Me._seventhGroupComboC.Size = New System.Drawing.Size(137, 23)
        Me._seventhGroupComboC.TabIndex = 23
        '
        '_seventhGroupComboD
        '
        Me._seventhGroupComboD.Location = New System.Drawing.Point(88, 32)
        Me._seventhGroupComboD.Name = "_seventhGroupComboD"
        Me._seventhGroupComboD.Size = New System.Drawing.Size(137, 23)
        Me._seventhGroupComboD.TabIndex = 22
        '
        '_seventhGroupComboE
        '
        Me._seventhGroupComboE.Location = New System.Drawing.Point(88, 98)
        Me._seventhGroupComboE.Name = "_seventhGroupComboE"
        Me._seventhGroupComboE.Size = New System.Drawing.Size(137, 23)
        Me._seventhGroupComboE.TabIndex = 21
        Me._seventhGroupComboE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        '_seventhGroupButtonA
        '
        Me._seventhGroupButtonA.Location = New System.Drawing.Point(243, 27)
        Me._seventhGroupButtonA.Name = "_seventhGroupButtonA"
        Me._seventhGroupButtonA.Size = New System.Drawing.Size(80, 29)
        Me._seventhGroupButtonA.TabIndex = 20
        Me._seventhGroupButtonA.Text = "EDIT"
        '
        '_seventhGroupButtonB
        '
        Me._seventhGroupButtonB.Location = New System.Drawing.Point(243, 61)
        Me._seventhGroupButtonB.Name = "_seventhGroupButtonB"
        Me._seventhGroupButtonB.Size = New System.Drawing.Size(80, 29)
        Me._seventhGroupButtonB.TabIndex = 19
        Me._seventhGroupButtonB.Text = "EDIT"
        '
        '_seventhGroupButtonC
        '
        Me._seventhGroupButtonC.Location = New System.Drawing.Point(243, 126)
        Me._seventhGroupButtonC.Name = "_seventhGroupButtonC"
        Me._seventhGroupButtonC.Size = New System.Drawing.Size(80, 29)
        Me._seventhGroupButtonC.TabIndex = 18
        Me._seventhGroupButtonC.Text = "EDIT"
        '
        '_seventhGroupButtonD
        '
        Me._seventhGroupButtonD.Location = New System.Drawing.Point(243, 159)
        Me._seventhGroupButtonD.Name = "_seventhGroupButtonD"
        Me._seventhGroupButtonD.Size = New System.Drawing.Size(80, 29)
        Me._seventhGroupButtonD.TabIndex = 17
        Me._seventhGroupButtonD.Text = "EDIT"
        '
        '_seventhGroupLabelA
        '
        Me._seventhGroupLabelA.Location = New System.Drawing.Point(17, 166)
        Me._seventhGroupLabelA.Name = "_seventhGroupLabelA"
        Me._seventhGroupLabelA.Size = New System.Drawing.Size(41, 23)
        Me._seventhGroupLabelA.TabIndex = 30
        Me._seventhGroupLabelA.Text = "TOP"
        '
        '_seventhGroupLabelB
        '
        Me._seventhGroupLabelB.Location = New System.Drawing.Point(16, 69)
        Me._seventhGroupLabelB.Name = "_seventhGroupLabelB"
        Me._seventhGroupLabelB.Size = New System.Drawing.Size(57, 23)
        Me._seventhGroupLabelB.TabIndex = 29
        Me._seventhGroupLabelB.Text = "ALARM2"
        '
        '_seventhGroupLabelC
        '
        Me._seventhGroupLabelC.Location = New System.Drawing.Point(16, 36)
        Me._seventhGroupLabelC.Name = "_seventhGroupLabelC"
        Me._seventhGroupLabelC.Size = New System.Drawing.Size(65, 23)
        Me._seventhGroupLabelC.TabIndex = 28
        Me._seventhGroupLabelC.Text = "BOTTOM"
        '
        '_seventhGroupLabelD
        '
        Me._seventhGroupLabelD.Location = New System.Drawing.Point(17, 136)
        Me._seventhGroupLabelD.Name = "_seventhGroupLabelD"
        Me._seventhGroupLabelD.Size = New System.Drawing.Size(65, 23)
        Me._seventhGroupLabelD.TabIndex = 27
        Me._seventhGroupLabelD.Text = "ALARM1"
        '
        '_seventhGroupLabelE
        '
        Me._seventhGroupLabelE.Location = New System.Drawing.Point(16, 103)
        Me._seventhGroupLabelE.Name = "_seventhGroupLabelE"
        Me._seventhGroupLabelE.Size = New System.Drawing.Size(57, 23)
        Me._seventhGroupLabelE.TabIndex = 26
        Me._seventhGroupLabelE.Text = StringTable.GetString(-1176785819)
        '
        '_eighthGroupBox
        '
        Me._eighthGroupBox.BackColor = System.Drawing.Color.White
        Me._eighthGroupBox.Controls.Add(Me._eighthGroupCheckA)
        Me._eighthGroupBox.Controls.Add(Me._eighthGroupCheckB)
        Me._eighthGroupBox.Location = New System.Drawing.Point(852, 491)
        Me._eighthGroupBox.Name = "_eighthGroupBox"
        Me._eighthGroupBox.Size = New System.Drawing.Size(330, 60)
        Me._eighthGroupBox.TabIndex = 137
        Me._eighthGroupBox.Text = "SMS ALARM"
        '
        '_eighthGroupCheckA
        '
        Me._eighthGroupCheckA.Location = New System.Drawing.Point(142, 23)
        Me._eighthGroupCheckA.Name = "_eighthGroupCheckA"
        Me._eighthGroupCheckA.Size = New System.Drawing.Size(181, 20)
        Me._eighthGroupCheckA.TabIndex = 95
        Me._eighthGroupCheckA.Text = "Pengirim SMS"
        '
        '_eighthGroupCheckB
        '
        Me._eighthGroupCheckB.Location = New System.Drawing.Point(16, 23)
        Me._eighthGroupCheckB.Name = "_eighthGroupCheckB"
        Me._eighthGroupCheckB.Size = New System.Drawing.Size(120, 20)
        Me._eighthGroupCheckB.TabIndex = 94
        Me._eighthGroupCheckB.Text = "Pengirim SMS"
        '
        '_ninthGroupBox
        '
        Me._ninthGroupBox.BackColor = System.Drawing.Color.White
        Me._ninthGroupBox.Controls.Add(Me._ninthGroupTextA)
        Me._ninthGroupBox.Controls.Add(Me._ninthGroupTextB)
        Me._ninthGroupBox.Controls.Add(Me._ninthGroupTextC)
        Me._ninthGroupBox.Controls.Add(Me._ninthGroupLabelA)
        Me._ninthGroupBox.Controls.Add(Me._ninthGroupLabelB)
        Me._ninthGroupBox.Controls.Add(Me._ninthGroupLabelC)
        Me._ninthGroupBox.Location = New System.Drawing.Point(40, 40)
        Me._ninthGroupBox.Name = "_ninthGroupBox"
        Me._ninthGroupBox.Size = New System.Drawing.Size(400, 129)
        Me._ninthGroupBox.TabIndex = 87
        Me._ninthGroupBox.Text = "  Setup Database Password    "
        '
        '_ninthGroupTextA
        '
        Me._ninthGroupTextA.Location = New System.Drawing.Point(130, 56)
        Me._ninthGroupTextA.Name = "_ninthGroupTextA"
        Me._ninthGroupTextA.Size = New System.Drawing.Size(233, 23)
        Me._ninthGroupTextA.TabIndex = 92
        '
        '_ninthGroupTextB
        '
        Me._ninthGroupTextB.Location = New System.Drawing.Point(130, 85)
        Me._ninthGroupTextB.Name = "_ninthGroupTextB"
        Me._ninthGroupTextB.Size = New System.Drawing.Size(233, 23)
        Me._ninthGroupTextB.TabIndex = 91
        '
        '_ninthGroupTextC
        '
        Me._ninthGroupTextC.Location = New System.Drawing.Point(130, 27)
        Me._ninthGroupTextC.Name = "_ninthGroupTextC"
        Me._ninthGroupTextC.Size = New System.Drawing.Size(233, 23)
        Me._ninthGroupTextC.TabIndex = 90
        '
        '_ninthGroupLabelA
        '
        Me._ninthGroupLabelA.Location = New System.Drawing.Point(32, 64)
        Me._ninthGroupLabelA.Name = "_ninthGroupLabelA"
        Me._ninthGroupLabelA.Size = New System.Drawing.Size(49, 17)
        Me._ninthGroupLabelA.TabIndex = 93
        Me._ninthGroupLabelA.Text = "IPADDRESS"
        '
        '_ninthGroupLabelB
        '
        Me._ninthGroupLabelB.Location = New System.Drawing.Point(32, 32)
        Me._ninthGroupLabelB.Name = "_ninthGroupLabelB"
        Me._ninthGroupLabelB.Size = New System.Drawing.Size(57, 21)
        Me._ninthGroupLabelB.TabIndex = 89
        Me._ninthGroupLabelB.Text = "USER NAME"
        '
        '_ninthGroupLabelC
        '
        Me._ninthGroupLabelC.Location = New System.Drawing.Point(32, 96)
        Me._ninthGroupLabelC.Name = "_ninthGroupLabelC"
        Me._ninthGroupLabelC.Size = New System.Drawing.Size(57, 17)
        Me._ninthGroupLabelC.TabIndex = 88
        Me._ninthGroupLabelC.Text = StringTable.GetString(-1176784715)
        '
        '_tenthGroupBox
        '
        Me._tenthGroupBox.BackColor = System.Drawing.Color.White
        Me._tenthGroupBox.Controls.Add(Me._tenthGroupRadioA)
        Me._tenthGroupBox.Controls.Add(Me._tenthGroupRadioB)
        Me._tenthGroupBox.Location = New System.Drawing.Point(40, 519)
        Me._tenthGroupBox.Name = "_tenthGroupBox"
        Me._tenthGroupBox.Size = New System.Drawing.Size(400, 60)
        Me._tenthGroupBox.TabIndex = 71
        Me._tenthGroupBox.Text = "Mode Dummy"
        '
        '_tenthGroupRadioA
        '
        Me._tenthGroupRadioA.Location = New System.Drawing.Point(24, 24)
        Me._tenthGroupRadioA.Name = "_tenthGroupRadioA"
        Me._tenthGroupRadioA.Size = New System.Drawing.Size(80, 20)
        Me._tenthGroupRadioA.TabIndex = 73
        Me._tenthGroupRadioA.Text = "Tidak"
        '
        '_tenthGroupRadioB
        '
        Me._tenthGroupRadioB.Location = New System.Drawing.Point(111, 24)
        Me._tenthGroupRadioB.Name = "_tenthGroupRadioB"
        Me._tenthGroupRadioB.Size = New System.Drawing.Size(80, 20)
        Me._tenthGroupRadioB.TabIndex = 72
        Me._tenthGroupRadioB.Text = "Ya"
        '
        '_eleventhGroupBox
        '
        Me._eleventhGroupBox.BackColor = System.Drawing.Color.White
        Me._eleventhGroupBox.Controls.Add(Me._eleventhGroupLabelA)
        Me._eleventhGroupBox.Controls.Add(Me._eleventhGroupTextA)
        Me._eleventhGroupBox.Controls.Add(Me._eleventhGroupLabelB)
        Me._eleventhGroupBox.Controls.Add(Me._eleventhGroupComboA)
        Me._eleventhGroupBox.Controls.Add(Me._eleventhGroupLabelC)
        Me._eleventhGroupBox.Controls.Add(Me._eleventhGroupTextB)
        Me._eleventhGroupBox.Controls.Add(Me._eleventhGroupLabelD)
        Me._eleventhGroupBox.Controls.Add(Me._eleventhGroupLabelE)
        Me._eleventhGroupBox.Controls.Add(Me._eleventhGroupComboB)
        Me._eleventhGroupBox.Controls.Add(Me._eleventhGroupComboC)
        Me._eleventhGroupBox.Controls.Add(Me._eleventhGroupTextC)
        Me._eleventhGroupBox.Controls.Add(Me._eleventhGroupButtonA)
        Me._eleventhGroupBox.Controls.Add(Me._eleventhGroupButtonB)
        Me._eleventhGroupBox.Controls.Add(Me._eleventhGroupComboD)
        Me._eleventhGroupBox.Controls.Add(Me._eleventhGroupComboE)
        Me._eleventhGroupBox.Controls.Add(Me._eleventhGroupComboF)
        Me._eleventhGroupBox.Controls.Add(Me._eleventhGroupButtonC)
        Me._eleventhGroupBox.Controls.Add(Me._eleventhGroupLabelF)
        Me._eleventhGroupBox.Controls.Add(Me._eleventhGroupLabelG)
        Me._eleventhGroupBox.Controls.Add(Me._eleventhGroupLabelH)
        Me._eleventhGroupBox.Controls.Add(Me._eleventhGroupLabelI)
        Me._eleventhGroupBox.Location = New System.Drawing.Point(40, 175)
        Me._eleventhGroupBox.Name = "_eleventhGroupBox"
        Me._eleventhGroupBox.Size = New System.Drawing.Size(400, 338)
        Me._eleventhGroupBox.TabIndex = 129
        Me._eleventhGroupBox.Text = "LOKASI DAN OUTPUT MONITORING"
        '
        '_eleventhGroupLabelA
        '
        Me._eleventhGroupLabelA.Location = New System.Drawing.Point(16, 97)
        Me._eleventhGroupLabelA.Name = "_eleventhGroupLabelA"
        Me._eleventhGroupLabelA.Size = New System.Drawing.Size(104, 20)
        Me._eleventhGroupLabelA.TabIndex = 142
        Me._eleventhGroupLabelA.Text = "Nama Lokasi"
        '
        '_eleventhGroupTextA
        '
        Me._eleventhGroupTextA.Location = New System.Drawing.Point(130, 95)
        Me._eleventhGroupTextA.Name = "_eleventhGroupTextA"
        Me._eleventhGroupTextA.Size = New System.Drawing.Size(225, 23)
        Me._eleventhGroupTextA.TabIndex = 141
        '
        '_eleventhGroupLabelB
        '
        Me._eleventhGroupLabelB.Location = New System.Drawing.Point(16, 168)
        Me._eleventhGroupLabelB.Name = "_eleventhGroupLabelB"
        Me._eleventhGroupLabelB.Size = New System.Drawing.Size(104, 20)
        Me._eleventhGroupLabelB.TabIndex = 20
        Me._eleventhGroupLabelB.Text = "Jenis Input"
        '
        '_eleventhGroupComboA
        '
        Me._eleventhGroupComboA.Location = New System.Drawing.Point(130, 164)
        Me._eleventhGroupComboA.Name = "_eleventhGroupComboA"
        Me._eleventhGroupComboA.Size = New System.Drawing.Size(137, 23)
        Me._eleventhGroupComboA.TabIndex = 19
        Me._eleventhGroupComboA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        '_eleventhGroupLabelC
        '
        Me._eleventhGroupLabelC.Location = New System.Drawing.Point(16, 234)
        Me._eleventhGroupLabelC.Name = "_eleventhGroupLabelC"
        Me._eleventhGroupLabelC.Size = New System.Drawing.Size(57, 20)
        Me._eleventhGroupLabelC.TabIndex = 18
        Me._eleventhGroupLabelC.Text = "Default"
        '
        '_eleventhGroupTextB
        '
        Me._eleventhGroupTextB.Location = New System.Drawing.Point(130, 230)
        Me._eleventhGroupTextB.Name = "_eleventhGroupTextB"
        Me._eleventhGroupTextB.Size = New System.Drawing.Size(225, 23)
        Me._eleventhGroupTextB.TabIndex = 17
        '
        '_eleventhGroupLabelD
        '
        Me._eleventhGroupLabelD.Location = New System.Drawing.Point(16, 202)
        Me._eleventhGroupLabelD.Name = "_eleventhGroupLabelD"
        Me._eleventhGroupLabelD.Size = New System.Drawing.Size(57, 20)
        Me._eleventhGroupLabelD.TabIndex = 16
        Me._eleventhGroupLabelD.Text = "Min Temp"
        '
        '_eleventhGroupLabelE
        '
        Me._eleventhGroupLabelE.Location = New System.Drawing.Point(16, 134)
        Me._eleventhGroupLabelE.Name = "_eleventhGroupLabelE"
        Me._eleventhGroupLabelE.Size = New System.Drawing.Size(57, 20)
        Me._eleventhGroupLabelE.TabIndex = 15
        Me._eleventhGroupLabelE.Text = StringTable.GetString(-1176784715)
        '
        '_eleventhGroupComboB
        '
        Me._eleventhGroupComboB.Location = New System.Drawing.Point(130, 131)
        Me._eleventhGroupComboB.Name = "_eleventhGroupComboB"
        Me._eleventhGroupComboB.Size = New System.Drawing.Size(137, 23)
        Me._eleventhGroupComboB.TabIndex = 14
        Me._eleventhGroupComboB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        '_eleventhGroupComboC
        '
        Me._eleventhGroupComboC.Location = New System.Drawing.Point(130, 197)
        Me._eleventhGroupComboC.Name = "_eleventhGroupComboC"
        Me._eleventhGroupComboC.Size = New System.Drawing.Size(137, 23)
        Me._eleventhGroupComboC.TabIndex = 13
        Me._eleventhGroupComboC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        '_eleventhGroupTextC
        '
        Me._eleventhGroupTextC.Location = New System.Drawing.Point(130, 263)
        Me._eleventhGroupTextC.Name = "_eleventhGroupTextC"
        Me._eleventhGroupTextC.Size = New System.Drawing.Size(225, 23)
        Me._eleventhGroupTextC.TabIndex = 7
        '
        '_eleventhGroupButtonA
        '
        Me._eleventhGroupButtonA.Location = New System.Drawing.Point(305, 62)
        Me._eleventhGroupButtonA.Name = "_eleventhGroupButtonA"
        Me._eleventhGroupButtonA.Size = New System.Drawing.Size(80, 29)
        Me._eleventhGroupButtonA.TabIndex = 6
        Me._eleventhGroupButtonA.Text = "EDIT"
        '
        '_eleventhGroupButtonB
        '
        Me._eleventhGroupButtonB.Location = New System.Drawing.Point(305, 296)
        Me._eleventhGroupButtonB.Name = "_eleventhGroupButtonB"
        Me._eleventhGroupButtonB.Size = New System.Drawing.Size(80, 29)
        Me._eleventhGroupButtonB.TabIndex = 5
        Me._eleventhGroupButtonB.Text = "EDIT"
        '
        '_eleventhGroupComboD
        '
        Me._eleventhGroupComboD.Location = New System.Drawing.Point(115, 29)
        Me._eleventhGroupComboD.Name = "_eleventhGroupComboD"
        Me._eleventhGroupComboD.Size = New System.Drawing.Size(175, 23)
        Me._eleventhGroupComboD.TabIndex = 4
        '
        '_eleventhGroupComboE
        '
        Me._eleventhGroupComboE.Location = New System.Drawing.Point(115, 62)
        Me._eleventhGroupComboE.Name = "_eleventhGroupComboE"
        Me._eleventhGroupComboE.Size = New System.Drawing.Size(175, 23)
        Me._eleventhGroupComboE.TabIndex = 3
        '
        '_eleventhGroupComboF
        '
        Me._eleventhGroupComboF.Location = New System.Drawing.Point(115, 296)
        Me._eleventhGroupComboF.Name = "_eleventhGroupComboF"
        Me._eleventhGroupComboF.Size = New System.Drawing.Size(175, 23)
        Me._eleventhGroupComboF.TabIndex = 2
        '
        '_eleventhGroupButtonC
        '
        Me._eleventhGroupButtonC.Location = New System.Drawing.Point(305, 29)
        Me._eleventhGroupButtonC.Name = "_eleventhGroupButtonC"
        Me._eleventhGroupButtonC.Size = New System.Drawing.Size(80, 29)
        Me._eleventhGroupButtonC.TabIndex = 1
        Me._eleventhGroupButtonC.Text = "EDIT"
        '
        '_eleventhGroupLabelF
        '
        Me._eleventhGroupLabelF.Location = New System.Drawing.Point(16, 268)
        Me._eleventhGroupLabelF.Name = "_eleventhGroupLabelF"
        Me._eleventhGroupLabelF.Size = New System.Drawing.Size(57, 20)
        Me._eleventhGroupLabelF.TabIndex = 11
        Me._eleventhGroupLabelF.Text = "Password"
        '
        '_eleventhGroupLabelG
        '
        Me._eleventhGroupLabelG.Location = New System.Drawing.Point(16, 301)
        Me._eleventhGroupLabelG.Name = "_eleventhGroupLabelG"
        Me._eleventhGroupLabelG.Size = New System.Drawing.Size(57, 20)
        Me._eleventhGroupLabelG.TabIndex = 10
        Me._eleventhGroupLabelG.Text = "UserName"
        '
        '_eleventhGroupLabelH
        '
        Me._eleventhGroupLabelH.Location = New System.Drawing.Point(16, 65)
        Me._eleventhGroupLabelH.Name = "_eleventhGroupLabelH"
        Me._eleventhGroupLabelH.Size = New System.Drawing.Size(84, 20)
        Me._eleventhGroupLabelH.TabIndex = 9
        Me._eleventhGroupLabelH.Text = "NAMA KOMUNIKASI"
        '
        '_eleventhGroupLabelI
        '
        Me._eleventhGroupLabelI.Location = New System.Drawing.Point(16, 30)
        Me._eleventhGroupLabelI.Name = "_eleventhGroupLabelI"
        Me._eleventhGroupLabelI.Size = New System.Drawing.Size(102, 20)
        Me._eleventhGroupLabelI.TabIndex = 8
        Me._eleventhGroupLabelI.Text = "Choose File"
        '
        'MainForm5
        '
        Me.ClientSize = New System.Drawing.Size(1234, 661)
        Me.Controls.Add(Me._mainTextBox)
        Me.Controls.Add(Me._mainLabel)
        Me.Controls.Add(Me._secondLabel)
        Me.Controls.Add(Me._thirdLabel)
        Me.Controls.Add(Me._fourthLabel)
        Me.Controls.Add(Me._buttonPanel)
        Me.Controls.Add(Me._firstGroupBox)
        Me.Controls.Add(Me._secondGroupBox)
        Me.Controls.Add(Me._thirdGroupBox)
        Me.Controls.Add(Me._fourthGroupBox)
        Me.Controls.Add(Me._fifthGroupBox)
        Me.Controls.Add(Me._sixthGroupBox)
        Me.Controls.Add(Me._seventhGroupBox)
        Me.Controls.Add(Me._eighthGroupBox)
        Me.Controls.Add(Me._ninthGroupBox)
        Me.Controls.Add(Me._tenthGroupBox)
        Me.Controls.Add(Me._eleventhGroupBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "MainForm5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MainForm5"
        Me._buttonPanel.ResumeLayout(False)
        Me._firstGroupBox.ResumeLayout(False)
        Me._secondGroupBox.ResumeLayout(False)
        Me._thirdGroupBox.ResumeLayout(False)
        Me._fourthGroupBox.ResumeLayout(False)
        Me._fifthGroupBox.ResumeLayout(False)
        Me._sixthGroupBox.ResumeLayout(False)
        Me._seventhGroupBox.ResumeLayout(False)
        Me._eighthGroupBox.ResumeLayout(False)
        Me._ninthGroupBox.ResumeLayout(False)
        Me._tenthGroupBox.ResumeLayout(False)
        Me._eleventhGroupBox.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
