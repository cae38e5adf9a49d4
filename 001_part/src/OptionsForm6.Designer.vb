Partial Friend NotInheritable Class OptionsForm6
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me._componentContainer = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OptionsForm6))
		Me.HelpToolTip = New System.Windows.Forms.ToolTip(Me._componentContainer)
		Me.SetPrimaryGroup(New System.Windows.Forms.GroupBox)
		Me.SetPrimaryButton(New System.Windows.Forms.Button)
		Me.SetPrimaryTextBox(New System.Windows.Forms.TextBox)
		Me.SetSecondaryTextBox(New System.Windows.Forms.TextBox)
		Me.SetPrimaryLabel(New System.Windows.Forms.Label)
		Me.SetSecondaryGroup(New System.Windows.Forms.GroupBox)
		Me.SetPrimaryRadio(New System.Windows.Forms.RadioButton)
		Me.SetSecondaryRadio(New System.Windows.Forms.RadioButton)
		Me.SetThirdTextBox(New System.Windows.Forms.TextBox)
		Me.FileDialog = New System.Windows.Forms.OpenFileDialog
		Me.SetThirdLabel(New System.Windows.Forms.Label)
		Me.SetFourthLabel(New System.Windows.Forms.Label)
		Me.SetFifthLabel(New System.Windows.Forms.Label)
		Me.SetSixthLabel(New System.Windows.Forms.Label)
		Me.SetPanel1(New System.Windows.Forms.Panel)
		Me.SetButton2(New System.Windows.Forms.Button)
		Me.SetButton3(New System.Windows.Forms.Button)
		Me.SetButton4(New System.Windows.Forms.Button)
		Me.SetCheckBox5(New System.Windows.Forms.CheckBox)
		Me.SetGroupBox6(New System.Windows.Forms.GroupBox)
		Me.SetTextBox7(New System.Windows.Forms.TextBox)
		Me.SetTextBox8(New System.Windows.Forms.TextBox)
		Me.SetTextBox9(New System.Windows.Forms.TextBox)
		Me.SetLabel10(New System.Windows.Forms.Label)
		Me.SetLabel11(New System.Windows.Forms.Label)
		Me.SetLabel12(New System.Windows.Forms.Label)
		Me.SetGroupBox13(New System.Windows.Forms.GroupBox)
		Me.SetCheckBox14(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox15(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox16(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox17(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox18(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox19(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox20(New System.Windows.Forms.CheckBox)
		Me.SetGroupBox21(New System.Windows.Forms.GroupBox)
		Me.SetCheckBox22(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox23(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox24(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox25(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox26(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox27(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox28(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox29(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox30(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox31(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox32(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox33(New System.Windows.Forms.CheckBox)
		Me.SetGroupBox34(New System.Windows.Forms.GroupBox)
		Me.SetCheckBox35(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox36(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox37(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox38(New System.Windows.Forms.CheckBox)
		Me.SetGroupBox39(New System.Windows.Forms.GroupBox)
		Me.SetCheckBox40(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox41(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox42(New System.Windows.Forms.CheckBox)
		Me.SetGroupBox43(New System.Windows.Forms.GroupBox)
		Me.SetCheckBox44(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox45(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox46(New System.Windows.Forms.CheckBox)
		Me.SetGroupBox47(New System.Windows.Forms.GroupBox)
		Me.SetTextBox48(New System.Windows.Forms.TextBox)
		Me.SetTextBox49(New System.Windows.Forms.TextBox)
		Me.SetTextBox50(New System.Windows.Forms.TextBox)
		Me.SetTextBox51(New System.Windows.Forms.TextBox)
		Me.SetTextBox52(New System.Windows.Forms.TextBox)
		Me.SetLabel53(New System.Windows.Forms.Label)
		Me.SetLabel54(New System.Windows.Forms.Label)
		Me.SetLabel55(New System.Windows.Forms.Label)
		Me.SetLabel56(New System.Windows.Forms.Label)
		Me.SetLabel57(New System.Windows.Forms.Label)
		Me.SetGroupBox58(New System.Windows.Forms.GroupBox)
		Me.SetComboBox59(New System.Windows.Forms.ComboBox)
		Me.SetComboBox60(New System.Windows.Forms.ComboBox)
		Me.SetComboBox61(New System.Windows.Forms.ComboBox)
		Me.SetComboBox62(New System.Windows.Forms.ComboBox)
		Me.SetComboBox63(New System.Windows.Forms.ComboBox)
		Me.SetButton64(New System.Windows.Forms.Button)
		Me.SetButton65(New System.Windows.Forms.Button)
		Me.SetButton66(New System.Windows.Forms.Button)
		Me.SetButton67(New System.Windows.Forms.Button)
		Me.SetLabel68(New System.Windows.Forms.Label)
		Me.SetLabel69(New System.Windows.Forms.Label)
		Me.SetLabel70(New System.Windows.Forms.Label)
		Me.SetLabel71(New System.Windows.Forms.Label)
		Me.SetLabel72(New System.Windows.Forms.Label)
		Me.SetGroupBox73(New System.Windows.Forms.GroupBox)
		Me.SetCheckBox74(New System.Windows.Forms.CheckBox)
		Me.SetCheckBox75(New System.Windows.Forms.CheckBox)
		Me.GetPrimaryGroup().SuspendLayout()
		Me.GetSecondaryGroup().SuspendLayout()
		Me.GetPanel1().SuspendLayout()
		Me.GetGroupBox6().SuspendLayout()
		Me.GetGroupBox13().SuspendLayout()
		Me.GetGroupBox21().SuspendLayout()
		Me.GetGroupBox34().SuspendLayout()
		Me.GetGroupBox39().SuspendLayout()
		Me.GetGroupBox43().SuspendLayout()
		Me.GetGroupBox47().SuspendLayout()
		Me.GetGroupBox58().SuspendLayout()
		Me.GetGroupBox73().SuspendLayout()
		Me.SuspendLayout()
		'
		'PrimaryGroup
		'
		Me.GetPrimaryGroup().BackColor = System.Drawing.Color.White
		Me.GetPrimaryGroup().Controls.Add(Me.GetPrimaryButton())
		Me.GetPrimaryGroup().Controls.Add(Me.GetPrimaryTextBox())
		Me.GetPrimaryGroup().Controls.Add(Me.GetSecondaryTextBox())
		Me.GetPrimaryGroup().Controls.Add(Me.GetPrimaryLabel())
		Me.GetPrimaryGroup().Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetPrimaryGroup().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetPrimaryGroup().Location = New System.Drawing.Point(40, 176)
		Me.GetPrimaryGroup().Name = StringTable.GetString(-1176783741)
		Me.GetPrimaryGroup().Padding = New System.Windows.Forms.Padding(0)
		Me.GetPrimaryGroup().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetPrimaryGroup().Size = New System.Drawing.Size(400, 98)
		Me.GetPrimaryGroup().TabIndex = 75
		Me.GetPrimaryGroup().TabStop = False
		Me.GetPrimaryGroup().Text = StringTable.GetString(-1176783387)
		'
		'PrimaryButton
		'
		Me.GetPrimaryButton().BackColor = System.Drawing.Color.White
		Me.GetPrimaryButton().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetPrimaryButton().FlatAppearance.BorderSize = 0
		Me.GetPrimaryButton().FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.GetPrimaryButton().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetPrimaryButton().ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
		Me.GetPrimaryButton().Location = New System.Drawing.Point(8, 18)
		Me.GetPrimaryButton().Name = StringTable.GetString(-1176783363)
		Me.GetPrimaryButton().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetPrimaryButton().Size = New System.Drawing.Size(80, 29)
		Me.GetPrimaryButton().TabIndex = 80
		Me.GetPrimaryButton().Text = StringTable.GetString(-1176783411)
		Me.GetPrimaryButton().UseVisualStyleBackColor = False
		'
		'PrimaryTextBox
		'
		Me.GetPrimaryTextBox().AcceptsReturn = True
		Me.GetPrimaryTextBox().BackColor = System.Drawing.SystemColors.Window
		Me.GetPrimaryTextBox().Cursor = System.Windows.Forms.Cursors.IBeam
		Me.GetPrimaryTextBox().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetPrimaryTextBox().ForeColor = System.Drawing.SystemColors.WindowText
		Me.GetPrimaryTextBox().Location = New System.Drawing.Point(130, 57)
		Me.GetPrimaryTextBox().MaxLength = 0
		Me.GetPrimaryTextBox().Name = StringTable.GetString(-1176783408)
		Me.GetPrimaryTextBox().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetPrimaryTextBox().Size = New System.Drawing.Size(209, 23)
		Me.GetPrimaryTextBox().TabIndex = 78
		'
		'SecondaryTextBox
		'
		Me.GetSecondaryTextBox().AcceptsReturn = True
		Me.GetSecondaryTextBox().BackColor = System.Drawing.SystemColors.Window
		Me.GetSecondaryTextBox().Cursor = System.Windows.Forms.Cursors.IBeam
		Me.GetSecondaryTextBox().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetSecondaryTextBox().ForeColor = System.Drawing.SystemColors.WindowText
		Me.GetSecondaryTextBox().Location = New System.Drawing.Point(130, 24)
		Me.GetSecondaryTextBox().MaxLength = 0
		Me.GetSecondaryTextBox().Name = StringTable.GetString(-1176781857)
		Me.GetSecondaryTextBox().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetSecondaryTextBox().Size = New System.Drawing.Size(209, 23)
		Me.GetSecondaryTextBox().TabIndex = 77
		'
		'PrimaryLabel
		'
		Me.GetPrimaryLabel().BackColor = System.Drawing.Color.Transparent
		Me.GetPrimaryLabel().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetPrimaryLabel().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetPrimaryLabel().ForeColor = System.Drawing.Color.Black
		Me.GetPrimaryLabel().Location = New System.Drawing.Point(24, 60)
		Me.GetPrimaryLabel().Name = StringTable.GetString(-1176783661)
		Me.GetPrimaryLabel().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetPrimaryLabel().Size = New System.Drawing.Size(49, 21)
		Me.GetPrimaryLabel().TabIndex = 79
		Me.GetPrimaryLabel().Tag = StringTable.GetString(-1176783636)
		Me.GetPrimaryLabel().Text = StringTable.GetString(-1176782003)
		'
		'SecondaryGroup
		'
		Me.GetSecondaryGroup().BackColor = System.Drawing.Color.White
		Me.GetSecondaryGroup().Controls.Add(Me.GetPrimaryRadio())
		Me.GetSecondaryGroup().Controls.Add(Me.GetSecondaryRadio())
		Me.GetSecondaryGroup().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetSecondaryGroup().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetSecondaryGroup().Location = New System.Drawing.Point(40, 280)
		Me.GetSecondaryGroup().Name = StringTable.GetString(-1176783433)
		Me.GetSecondaryGroup().Padding = New System.Windows.Forms.Padding(0)
		Me.GetSecondaryGroup().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetSecondaryGroup().Size = New System.Drawing.Size(400, 57)
		Me.GetSecondaryGroup().TabIndex = 71
		Me.GetSecondaryGroup().TabStop = False
		Me.GetSecondaryGroup().Text = StringTable.GetString(-1176783430)
		'
		'PrimaryRadio
		'
		Me.GetPrimaryRadio().BackColor = System.Drawing.Color.White
		Me.GetPrimaryRadio().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetPrimaryRadio().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetPrimaryRadio().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetPrimaryRadio().Location = New System.Drawing.Point(24, 24)
		Me.GetPrimaryRadio().Name = StringTable.GetString(-1176783546)
		Me.GetPrimaryRadio().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetPrimaryRadio().Size = New System.Drawing.Size(80, 20)
		Me.GetPrimaryRadio().TabIndex = 73
		Me.GetPrimaryRadio().TabStop = True
		Me.GetPrimaryRadio().Text = StringTable.GetString(-1176783544)
		Me.GetPrimaryRadio().UseVisualStyleBackColor = False
		'
		'SecondaryRadio
		'
		Me.GetSecondaryRadio().BackColor = System.Drawing.Color.White
		Me.GetSecondaryRadio().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetSecondaryRadio().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetSecondaryRadio().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetSecondaryRadio().Location = New System.Drawing.Point(104, 24)
		Me.GetSecondaryRadio().Name = StringTable.GetString(-1176783518)
		Me.GetSecondaryRadio().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetSecondaryRadio().Size = New System.Drawing.Size(80, 20)
		Me.GetSecondaryRadio().TabIndex = 72
		Me.GetSecondaryRadio().TabStop = True
		Me.GetSecondaryRadio().Text = StringTable.GetString(-1176783500)
		Me.GetSecondaryRadio().UseVisualStyleBackColor = False
		'
		'ThirdTextBox
		'
		Me.GetThirdTextBox().AcceptsReturn = True
		Me.GetThirdTextBox().BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.GetThirdTextBox().Cursor = System.Windows.Forms.Cursors.IBeam
		Me.GetThirdTextBox().Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetThirdTextBox().ForeColor = System.Drawing.SystemColors.WindowText
		Me.GetThirdTextBox().Location = New System.Drawing.Point(1056, 9)
		Me.GetThirdTextBox().MaxLength = 0
		Me.GetThirdTextBox().Name = StringTable.GetString(-1176793307)
		Me.GetThirdTextBox().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetThirdTextBox().Size = New System.Drawing.Size(89, 20)
		Me.GetThirdTextBox().TabIndex = 0
		Me.GetThirdTextBox().Visible = False
		'
		'ThirdLabel
		'
		Me.GetThirdLabel().BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.GetThirdLabel().BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.GetThirdLabel().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetThirdLabel().Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetThirdLabel().ForeColor = System.Drawing.SystemColors.WindowText
		Me.GetThirdLabel().Location = New System.Drawing.Point(959, 9)
		Me.GetThirdLabel().Name = StringTable.GetString(-1176793303)
		Me.GetThirdLabel().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetThirdLabel().Size = New System.Drawing.Size(17, 17)
		Me.GetThirdLabel().TabIndex = 4
		Me.GetThirdLabel().Tag = StringTable.GetString(-1176793342)
		Me.GetThirdLabel().Visible = False
		'
		'FourthLabel
		'
		Me.GetFourthLabel().BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.GetFourthLabel().BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.GetFourthLabel().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetFourthLabel().Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetFourthLabel().ForeColor = System.Drawing.SystemColors.WindowText
		Me.GetFourthLabel().Location = New System.Drawing.Point(975, 9)
		Me.GetFourthLabel().Name = StringTable.GetString(-1176793314)
		Me.GetFourthLabel().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetFourthLabel().Size = New System.Drawing.Size(17, 17)
		Me.GetFourthLabel().TabIndex = 3
		Me.GetFourthLabel().Tag = StringTable.GetString(-1176793342)
		Me.GetFourthLabel().Visible = False
		'
		'FifthLabel
		'
		Me.GetFifthLabel().BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.GetFifthLabel().BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.GetFifthLabel().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetFifthLabel().Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetFifthLabel().ForeColor = System.Drawing.SystemColors.WindowText
		Me.GetFifthLabel().Location = New System.Drawing.Point(991, 9)
		Me.GetFifthLabel().Name = StringTable.GetString(-1176794890)
		Me.GetFifthLabel().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetFifthLabel().Size = New System.Drawing.Size(17, 17)
		Me.GetFifthLabel().TabIndex = 2
		Me.GetFifthLabel().Tag = StringTable.GetString(-1176793342)
		Me.GetFifthLabel().Visible = False
		'
		'SixthLabel
		'
		Me.GetSixthLabel().BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.GetSixthLabel().BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.GetSixthLabel().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetSixthLabel().Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetSixthLabel().ForeColor = System.Drawing.SystemColors.WindowText
		Me.GetSixthLabel().Location = New System.Drawing.Point(1007, 9)
		Me.GetSixthLabel().Name = StringTable.GetString(-1176794931)
		Me.GetSixthLabel().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetSixthLabel().Size = New System.Drawing.Size(17, 17)
		Me.GetSixthLabel().TabIndex = 1
		Me.GetSixthLabel().Tag = StringTable.GetString(-1176793342)
		Me.GetSixthLabel().Visible = False
		'
		'Panel1
		'
		Me.GetPanel1().BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
		Me.GetPanel1().CausesValidation = False
		Me.GetPanel1().Controls.Add(Me.GetButton2())
		Me.GetPanel1().Controls.Add(Me.GetButton3())
		Me.GetPanel1().Controls.Add(Me.GetButton4())
		Me.GetPanel1().Controls.Add(Me.GetCheckBox5())
		Me.GetPanel1().Dock = System.Windows.Forms.DockStyle.Bottom
		Me.GetPanel1().Location = New System.Drawing.Point(0, 592)
		Me.GetPanel1().Name = StringTable.GetString(-1176785063)
		Me.GetPanel1().Size = New System.Drawing.Size(1234, 69)
		Me.GetPanel1().TabIndex = 92
		'
		'Button2
		'
		Me.GetButton2().FlatAppearance.BorderSize = 0
		Me.GetButton2().FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.GetButton2().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!)
		Me.GetButton2().ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
		Me.GetButton2().Image = Resources2.GetBitmap39()
		Me.GetButton2().ImageAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.GetButton2().ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.GetButton2().Location = New System.Drawing.Point(322, 10)
		Me.GetButton2().Name = StringTable.GetString(-1176785108)
		Me.GetButton2().Size = New System.Drawing.Size(150, 46)
		Me.GetButton2().TabIndex = 123
		Me.GetButton2().Text = StringTable.GetString(-1176785091)
		Me.GetButton2().TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
		Me.GetButton2().UseVisualStyleBackColor = True
		'
		'Button3
		'
		Me.GetButton3().BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
		Me.GetButton3().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetButton3().FlatAppearance.BorderSize = 0
		Me.GetButton3().FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.GetButton3().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetButton3().ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
		Me.GetButton3().Image = Resources2.GetBitmap43()
		Me.GetButton3().ImageAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.GetButton3().Location = New System.Drawing.Point(10, 10)
		Me.GetButton3().Name = StringTable.GetString(-1176783281)
		Me.GetButton3().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetButton3().Size = New System.Drawing.Size(150, 46)
		Me.GetButton3().TabIndex = 68
		Me.GetButton3().Text = StringTable.GetString(-1176783265)
		Me.GetButton3().UseVisualStyleBackColor = False
		'
		'Button4
		'
		Me.GetButton4().BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
		Me.GetButton4().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetButton4().FlatAppearance.BorderSize = 0
		Me.GetButton4().FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.GetButton4().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetButton4().ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
		Me.GetButton4().Image = CType(resources.GetObject(StringTable.GetString(-1176783326)), System.Drawing.Image)
		Me.GetButton4().ImageAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.GetButton4().Location = New System.Drawing.Point(166, 10)
		Me.GetButton4().Name = StringTable.GetString(-1176783302)
		Me.GetButton4().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetButton4().Size = New System.Drawing.Size(150, 46)
		Me.GetButton4().TabIndex = 67
		Me.GetButton4().Text = StringTable.GetString(-1176783352)
		Me.GetButton4().UseVisualStyleBackColor = False
		'
		'CheckBox5
		'
		Me.GetCheckBox5().BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
		Me.GetCheckBox5().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox5().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox5().ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
		Me.GetCheckBox5().Location = New System.Drawing.Point(716, 25)
		Me.GetCheckBox5().Name = StringTable.GetString(-1176783335)
		Me.GetCheckBox5().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox5().Size = New System.Drawing.Size(145, 29)
		Me.GetCheckBox5().TabIndex = 65
		Me.GetCheckBox5().Text = StringTable.GetString(-1176782858)
		Me.GetCheckBox5().UseVisualStyleBackColor = False
		'
		'GroupBox6
		'
		Me.GetGroupBox6().BackColor = System.Drawing.Color.White
		Me.GetGroupBox6().Controls.Add(Me.GetTextBox7())
		Me.GetGroupBox6().Controls.Add(Me.GetTextBox8())
		Me.GetGroupBox6().Controls.Add(Me.GetTextBox9())
		Me.GetGroupBox6().Controls.Add(Me.GetLabel10())
		Me.GetGroupBox6().Controls.Add(Me.GetLabel11())
		Me.GetGroupBox6().Controls.Add(Me.GetLabel12())
		Me.GetGroupBox6().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetGroupBox6().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetGroupBox6().Location = New System.Drawing.Point(40, 40)
		Me.GetGroupBox6().Name = StringTable.GetString(-1176783033)
		Me.GetGroupBox6().Padding = New System.Windows.Forms.Padding(0)
		Me.GetGroupBox6().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetGroupBox6().Size = New System.Drawing.Size(400, 130)
		Me.GetGroupBox6().TabIndex = 128
		Me.GetGroupBox6().TabStop = False
		Me.GetGroupBox6().Text = StringTable.GetString(-1176781832)
		'
		'TextBox7
		'
		Me.GetTextBox7().AcceptsReturn = True
		Me.GetTextBox7().BackColor = System.Drawing.SystemColors.Window
		Me.GetTextBox7().BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.GetTextBox7().Cursor = System.Windows.Forms.Cursors.IBeam
		Me.GetTextBox7().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetTextBox7().ForeColor = System.Drawing.SystemColors.WindowText
		Me.GetTextBox7().Location = New System.Drawing.Point(80, 24)
		Me.GetTextBox7().MaxLength = 0
		Me.GetTextBox7().Name = StringTable.GetString(-1176781976)
		Me.GetTextBox7().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetTextBox7().Size = New System.Drawing.Size(233, 16)
		Me.GetTextBox7().TabIndex = 78
		'
		'TextBox8
		'
		Me.GetTextBox8().AcceptsReturn = True
		Me.GetTextBox8().BackColor = System.Drawing.SystemColors.Window
		Me.GetTextBox8().BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.GetTextBox8().Cursor = System.Windows.Forms.Cursors.IBeam
		Me.GetTextBox8().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetTextBox8().ForeColor = System.Drawing.SystemColors.WindowText
		Me.GetTextBox8().Location = New System.Drawing.Point(80, 90)
		Me.GetTextBox8().MaxLength = 0
		Me.GetTextBox8().Name = StringTable.GetString(-1176783764)
		Me.GetTextBox8().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetTextBox8().Size = New System.Drawing.Size(233, 16)
		Me.GetTextBox8().TabIndex = 77
		'
		'TextBox9
		'
		Me.GetTextBox9().AcceptsReturn = True
		Me.GetTextBox9().BackColor = System.Drawing.SystemColors.Window
		Me.GetTextBox9().BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.GetTextBox9().Cursor = System.Windows.Forms.Cursors.IBeam
		Me.GetTextBox9().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetTextBox9().ForeColor = System.Drawing.SystemColors.WindowText
		Me.GetTextBox9().Location = New System.Drawing.Point(80, 57)
		Me.GetTextBox9().MaxLength = 0
		Me.GetTextBox9().Name = StringTable.GetString(-1176781933)
		Me.GetTextBox9().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetTextBox9().Size = New System.Drawing.Size(233, 16)
		Me.GetTextBox9().TabIndex = 76
		'
		'Label10
		'
		Me.GetLabel10().BackColor = System.Drawing.Color.Transparent
		Me.GetLabel10().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetLabel10().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetLabel10().ForeColor = System.Drawing.Color.Black
		Me.GetLabel10().Location = New System.Drawing.Point(16, 93)
		Me.GetLabel10().Name = StringTable.GetString(-1176789173)
		Me.GetLabel10().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetLabel10().Size = New System.Drawing.Size(49, 17)
		Me.GetLabel10().TabIndex = 81
		Me.GetLabel10().Text = StringTable.GetString(-1176789156)
		'
		'Label11
		'
		Me.GetLabel11().BackColor = System.Drawing.Color.Transparent
		Me.GetLabel11().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetLabel11().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetLabel11().ForeColor = System.Drawing.Color.Black
		Me.GetLabel11().Location = New System.Drawing.Point(16, 27)
		Me.GetLabel11().Name = StringTable.GetString(-1176782053)
		Me.GetLabel11().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetLabel11().Size = New System.Drawing.Size(57, 21)
		Me.GetLabel11().TabIndex = 80
		Me.GetLabel11().Tag = StringTable.GetString(-1176783636)
		Me.GetLabel11().Text = StringTable.GetString(-1176783636)
		'
		'Label12
		'
		Me.GetLabel12().BackColor = System.Drawing.Color.Transparent
		Me.GetLabel12().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetLabel12().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetLabel12().ForeColor = System.Drawing.Color.Black
		Me.GetLabel12().Location = New System.Drawing.Point(16, 60)
		Me.GetLabel12().Name = StringTable.GetString(-1176783617)
		Me.GetLabel12().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetLabel12().Size = New System.Drawing.Size(49, 17)
		Me.GetLabel12().TabIndex = 79
		Me.GetLabel12().Text = StringTable.GetString(-1176783816)
		'
		'GroupBox13
		'
		Me.GetGroupBox13().BackColor = System.Drawing.Color.White
		Me.GetGroupBox13().Controls.Add(Me.GetCheckBox14())
		Me.GetGroupBox13().Controls.Add(Me.GetCheckBox15())
		Me.GetGroupBox13().Controls.Add(Me.GetCheckBox16())
		Me.GetGroupBox13().Controls.Add(Me.GetCheckBox17())
		Me.GetGroupBox13().Controls.Add(Me.GetCheckBox18())
		Me.GetGroupBox13().Controls.Add(Me.GetCheckBox19())
		Me.GetGroupBox13().Controls.Add(Me.GetCheckBox20())
		Me.GetGroupBox13().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetGroupBox13().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetGroupBox13().Location = New System.Drawing.Point(446, 184)
		Me.GetGroupBox13().Name = StringTable.GetString(-1176784333)
		Me.GetGroupBox13().Padding = New System.Windows.Forms.Padding(0)
		Me.GetGroupBox13().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetGroupBox13().Size = New System.Drawing.Size(400, 104)
		Me.GetGroupBox13().TabIndex = 133
		Me.GetGroupBox13().TabStop = False
		Me.GetGroupBox13().Text = StringTable.GetString(-1176784378)
		'
		'CheckBox14
		'
		Me.GetCheckBox14().BackColor = System.Drawing.Color.White
		Me.GetCheckBox14().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox14().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetCheckBox14().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetCheckBox14().Location = New System.Drawing.Point(16, 32)
		Me.GetCheckBox14().Name = StringTable.GetString(-1176784367)
		Me.GetCheckBox14().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox14().Size = New System.Drawing.Size(90, 27)
		Me.GetCheckBox14().TabIndex = 51
		Me.GetCheckBox14().Text = StringTable.GetString(-1176783904)
		Me.GetCheckBox14().UseVisualStyleBackColor = False
		'
		'CheckBox15
		'
		Me.GetCheckBox15().BackColor = System.Drawing.Color.White
		Me.GetCheckBox15().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox15().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetCheckBox15().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetCheckBox15().Location = New System.Drawing.Point(208, 30)
		Me.GetCheckBox15().Name = StringTable.GetString(-1176783885)
		Me.GetCheckBox15().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox15().Size = New System.Drawing.Size(89, 23)
		Me.GetCheckBox15().TabIndex = 50
		Me.GetCheckBox15().Text = StringTable.GetString(-1176783921)
		Me.GetCheckBox15().UseVisualStyleBackColor = False
		'
		'CheckBox16
		'
		Me.GetCheckBox16().BackColor = System.Drawing.Color.White
		Me.GetCheckBox16().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox16().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetCheckBox16().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetCheckBox16().Location = New System.Drawing.Point(112, 32)
		Me.GetCheckBox16().Name = StringTable.GetString(-1176783905)
		Me.GetCheckBox16().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox16().Size = New System.Drawing.Size(73, 23)
		Me.GetCheckBox16().TabIndex = 49
		Me.GetCheckBox16().Text = StringTable.GetString(-1176783954)
		Me.GetCheckBox16().UseVisualStyleBackColor = False
		'
		'CheckBox17
		'
		Me.GetCheckBox17().BackColor = System.Drawing.Color.White
		Me.GetCheckBox17().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox17().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetCheckBox17().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetCheckBox17().Location = New System.Drawing.Point(16, 63)
		Me.GetCheckBox17().Name = StringTable.GetString(-1176783952)
		Me.GetCheckBox17().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox17().Size = New System.Drawing.Size(89, 23)
		Me.GetCheckBox17().TabIndex = 48
		Me.GetCheckBox17().Text = StringTable.GetString(-1176783988)
		Me.GetCheckBox17().UseVisualStyleBackColor = False
		'
		'CheckBox18
		'
		Me.GetCheckBox18().BackColor = System.Drawing.Color.White
		Me.GetCheckBox18().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox18().FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.GetCheckBox18().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetCheckBox18().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetCheckBox18().Location = New System.Drawing.Point(304, 29)
		Me.GetCheckBox18().Name = StringTable.GetString(-1176783969)
		Me.GetCheckBox18().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox18().Size = New System.Drawing.Size(73, 23)
		Me.GetCheckBox18().TabIndex = 47
		Me.GetCheckBox18().Text = StringTable.GetString(-1176784018)
		Me.GetCheckBox18().UseVisualStyleBackColor = False
		'
		'CheckBox19
		'
		Me.GetCheckBox19().BackColor = System.Drawing.Color.White
		Me.GetCheckBox19().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox19().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetCheckBox19().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetCheckBox19().Location = New System.Drawing.Point(208, 63)
		Me.GetCheckBox19().Name = StringTable.GetString(-1176784001)
		Me.GetCheckBox19().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox19().Size = New System.Drawing.Size(65, 23)
		Me.GetCheckBox19().TabIndex = 46
		Me.GetCheckBox19().Text = StringTable.GetString(-1176784053)
		Me.GetCheckBox19().UseVisualStyleBackColor = False
		'
		'CheckBox20
		'
		Me.GetCheckBox20().BackColor = System.Drawing.Color.White
		Me.GetCheckBox20().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox20().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetCheckBox20().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetCheckBox20().Location = New System.Drawing.Point(112, 63)
		Me.GetCheckBox20().Name = StringTable.GetString(-1176784034)
		Me.GetCheckBox20().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox20().Size = New System.Drawing.Size(81, 23)
		Me.GetCheckBox20().TabIndex = 45
		Me.GetCheckBox20().Text = StringTable.GetString(-1176784084)
		Me.GetCheckBox20().UseVisualStyleBackColor = False
		'
		'GroupBox21
		'
		Me.GetGroupBox21().BackColor = System.Drawing.Color.White
		Me.GetGroupBox21().Controls.Add(Me.GetCheckBox22())
		Me.GetGroupBox21().Controls.Add(Me.GetCheckBox23())
		Me.GetGroupBox21().Controls.Add(Me.GetCheckBox24())
		Me.GetGroupBox21().Controls.Add(Me.GetCheckBox25())
		Me.GetGroupBox21().Controls.Add(Me.GetCheckBox26())
		Me.GetGroupBox21().Controls.Add(Me.GetCheckBox27())
		Me.GetGroupBox21().Controls.Add(Me.GetCheckBox28())
		Me.GetGroupBox21().Controls.Add(Me.GetCheckBox29())
		Me.GetGroupBox21().Controls.Add(Me.GetCheckBox30())
		Me.GetGroupBox21().Controls.Add(Me.GetCheckBox31())
		Me.GetGroupBox21().Controls.Add(Me.GetCheckBox32())
		Me.GetGroupBox21().Controls.Add(Me.GetCheckBox33())
		Me.GetGroupBox21().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetGroupBox21().ForeColor = System.Drawing.Color.Black
		Me.GetGroupBox21().Location = New System.Drawing.Point(446, 40)
		Me.GetGroupBox21().Name = StringTable.GetString(-1176785449)
		Me.GetGroupBox21().Padding = New System.Windows.Forms.Padding(0)
		Me.GetGroupBox21().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetGroupBox21().Size = New System.Drawing.Size(400, 138)
		Me.GetGroupBox21().TabIndex = 132
		Me.GetGroupBox21().TabStop = False
		Me.GetGroupBox21().Text = StringTable.GetString(-1176784067)
		'
		'CheckBox22
		'
		Me.GetCheckBox22().BackColor = System.Drawing.Color.White
		Me.GetCheckBox22().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox22().FlatAppearance.BorderSize = 0
		Me.GetCheckBox22().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox22().ForeColor = System.Drawing.Color.Black
		Me.GetCheckBox22().Location = New System.Drawing.Point(304, 32)
		Me.GetCheckBox22().Name = StringTable.GetString(-1176784106)
		Me.GetCheckBox22().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox22().Size = New System.Drawing.Size(90, 27)
		Me.GetCheckBox22().TabIndex = 35
		Me.GetCheckBox22().Text = StringTable.GetString(-1176793883)
		Me.GetCheckBox22().UseVisualStyleBackColor = False
		'
		'CheckBox23
		'
		Me.GetCheckBox23().BackColor = System.Drawing.Color.White
		Me.GetCheckBox23().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox23().FlatAppearance.BorderSize = 0
		Me.GetCheckBox23().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox23().ForeColor = System.Drawing.Color.Black
		Me.GetCheckBox23().Location = New System.Drawing.Point(16, 63)
		Me.GetCheckBox23().Name = StringTable.GetString(-1176793879)
		Me.GetCheckBox23().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox23().Size = New System.Drawing.Size(90, 27)
		Me.GetCheckBox23().TabIndex = 43
		Me.GetCheckBox23().Text = StringTable.GetString(-1176793862)
		Me.GetCheckBox23().UseVisualStyleBackColor = False
		'
		'CheckBox24
		'
		Me.GetCheckBox24().BackColor = System.Drawing.Color.White
		Me.GetCheckBox24().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox24().FlatAppearance.BorderSize = 0
		Me.GetCheckBox24().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox24().ForeColor = System.Drawing.Color.Black
		Me.GetCheckBox24().Location = New System.Drawing.Point(112, 96)
		Me.GetCheckBox24().Name = StringTable.GetString(-1176793920)
		Me.GetCheckBox24().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox24().Size = New System.Drawing.Size(90, 27)
		Me.GetCheckBox24().TabIndex = 42
		Me.GetCheckBox24().Text = StringTable.GetString(-1176793891)
		Me.GetCheckBox24().UseVisualStyleBackColor = False
		'
		'CheckBox25
		'
		Me.GetCheckBox25().BackColor = System.Drawing.Color.White
		Me.GetCheckBox25().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox25().FlatAppearance.BorderSize = 0
		Me.GetCheckBox25().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox25().ForeColor = System.Drawing.Color.Black
		Me.GetCheckBox25().Location = New System.Drawing.Point(112, 63)
		Me.GetCheckBox25().Name = StringTable.GetString(-1176793937)
		Me.GetCheckBox25().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox25().Size = New System.Drawing.Size(90, 27)
		Me.GetCheckBox25().TabIndex = 41
		Me.GetCheckBox25().Text = StringTable.GetString(-1176793921)
		Me.GetCheckBox25().UseVisualStyleBackColor = False
		'
		'CheckBox26
		'
		Me.GetCheckBox26().BackColor = System.Drawing.Color.White
		Me.GetCheckBox26().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox26().FlatAppearance.BorderSize = 0
		Me.GetCheckBox26().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox26().ForeColor = System.Drawing.Color.Black
		Me.GetCheckBox26().Location = New System.Drawing.Point(112, 32)
		Me.GetCheckBox26().Name = StringTable.GetString(-1176793980)
		Me.GetCheckBox26().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox26().Size = New System.Drawing.Size(90, 27)
		Me.GetCheckBox26().TabIndex = 40
		Me.GetCheckBox26().Text = StringTable.GetString(-1176793967)
		Me.GetCheckBox26().UseVisualStyleBackColor = False
		'
		'CheckBox27
		'
		Me.GetCheckBox27().BackColor = System.Drawing.Color.White
		Me.GetCheckBox27().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox27().FlatAppearance.BorderSize = 0
		Me.GetCheckBox27().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox27().ForeColor = System.Drawing.Color.Black
		Me.GetCheckBox27().Location = New System.Drawing.Point(208, 96)
		Me.GetCheckBox27().Name = StringTable.GetString(-1176794014)
		Me.GetCheckBox27().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox27().Size = New System.Drawing.Size(90, 27)
		Me.GetCheckBox27().TabIndex = 39
		Me.GetCheckBox27().Text = StringTable.GetString(-1176793986)
		Me.GetCheckBox27().UseVisualStyleBackColor = False
		'
		'CheckBox28
		'
		Me.GetCheckBox28().BackColor = System.Drawing.Color.White
		Me.GetCheckBox28().CausesValidation = False
		Me.GetCheckBox28().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox28().FlatAppearance.BorderSize = 0
		Me.GetCheckBox28().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox28().ForeColor = System.Drawing.Color.Black
		Me.GetCheckBox28().Location = New System.Drawing.Point(16, 96)
		Me.GetCheckBox28().Name = StringTable.GetString(-1176794033)
		Me.GetCheckBox28().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox28().Size = New System.Drawing.Size(90, 27)
		Me.GetCheckBox28().TabIndex = 38
		Me.GetCheckBox28().Text = StringTable.GetString(-1176794022)
		Me.GetCheckBox28().UseVisualStyleBackColor = False
		'
		'CheckBox29
		'
		Me.GetCheckBox29().BackColor = System.Drawing.Color.White
		Me.GetCheckBox29().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox29().FlatAppearance.BorderSize = 0
		Me.GetCheckBox29().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox29().ForeColor = System.Drawing.Color.Black
		Me.GetCheckBox29().Location = New System.Drawing.Point(208, 32)
		Me.GetCheckBox29().Name = StringTable.GetString(-1176794070)
		Me.GetCheckBox29().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox29().Size = New System.Drawing.Size(90, 27)
		Me.GetCheckBox29().TabIndex = 37
		Me.GetCheckBox29().Text = StringTable.GetString(-1176794054)
		Me.GetCheckBox29().UseVisualStyleBackColor = False
		'
		'CheckBox30
		'
		Me.GetCheckBox30().BackColor = System.Drawing.Color.White
		Me.GetCheckBox30().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox30().FlatAppearance.BorderSize = 0
		Me.GetCheckBox30().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox30().ForeColor = System.Drawing.Color.Black
		Me.GetCheckBox30().Location = New System.Drawing.Point(208, 63)
		Me.GetCheckBox30().Name = StringTable.GetString(-1176794098)
		Me.GetCheckBox30().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox30().Size = New System.Drawing.Size(90, 27)
		Me.GetCheckBox30().TabIndex = 36
		Me.GetCheckBox30().Text = StringTable.GetString(-1176794085)
		Me.GetCheckBox30().UseVisualStyleBackColor = False
		'
		'CheckBox31
		'
		Me.GetCheckBox31().BackColor = System.Drawing.Color.White
		Me.GetCheckBox31().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox31().FlatAppearance.BorderSize = 0
		Me.GetCheckBox31().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox31().ForeColor = System.Drawing.Color.Black
		Me.GetCheckBox31().Location = New System.Drawing.Point(16, 32)
		Me.GetCheckBox31().Name = StringTable.GetString(-1176793632)
		Me.GetCheckBox31().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox31().Size = New System.Drawing.Size(90, 27)
		Me.GetCheckBox31().TabIndex = 34
		Me.GetCheckBox31().Text = StringTable.GetString(-1176793616)
		Me.GetCheckBox31().UseVisualStyleBackColor = False
		'
		'CheckBox32
		'
		Me.GetCheckBox32().BackColor = System.Drawing.Color.White
		Me.GetCheckBox32().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox32().FlatAppearance.BorderSize = 0
		Me.GetCheckBox32().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox32().ForeColor = System.Drawing.Color.Black
		Me.GetCheckBox32().Location = New System.Drawing.Point(304, 63)
		Me.GetCheckBox32().Name = StringTable.GetString(-1176793662)
		Me.GetCheckBox32().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox32().Size = New System.Drawing.Size(90, 27)
		Me.GetCheckBox32().TabIndex = 33
		Me.GetCheckBox32().Text = StringTable.GetString(-1176793646)
		Me.GetCheckBox32().UseVisualStyleBackColor = False
		'
		'CheckBox33
		'
		Me.GetCheckBox33().BackColor = System.Drawing.Color.White
		Me.GetCheckBox33().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox33().FlatAppearance.BorderSize = 0
		Me.GetCheckBox33().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox33().ForeColor = System.Drawing.Color.Black
		Me.GetCheckBox33().Location = New System.Drawing.Point(304, 96)
		Me.GetCheckBox33().Name = StringTable.GetString(-1176793691)
		Me.GetCheckBox33().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox33().Size = New System.Drawing.Size(90, 27)
		Me.GetCheckBox33().TabIndex = 32
		Me.GetCheckBox33().Text = StringTable.GetString(-1176793679)
		Me.GetCheckBox33().UseVisualStyleBackColor = False
		'
		'GroupBox34
		'
		Me.GetGroupBox34().BackColor = System.Drawing.Color.White
		Me.GetGroupBox34().Controls.Add(Me.GetCheckBox35())
		Me.GetGroupBox34().Controls.Add(Me.GetCheckBox36())
		Me.GetGroupBox34().Controls.Add(Me.GetCheckBox37())
		Me.GetGroupBox34().Controls.Add(Me.GetCheckBox38())
		Me.GetGroupBox34().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetGroupBox34().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetGroupBox34().Location = New System.Drawing.Point(446, 444)
		Me.GetGroupBox34().Name = StringTable.GetString(-1176793726)
		Me.GetGroupBox34().Padding = New System.Windows.Forms.Padding(0)
		Me.GetGroupBox34().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetGroupBox34().Size = New System.Drawing.Size(400, 69)
		Me.GetGroupBox34().TabIndex = 131
		Me.GetGroupBox34().TabStop = False
		Me.GetGroupBox34().Text = StringTable.GetString(-1176793707)
		'
		'CheckBox35
		'
		Me.GetCheckBox35().BackColor = System.Drawing.Color.White
		Me.GetCheckBox35().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox35().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox35().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetCheckBox35().Location = New System.Drawing.Point(16, 28)
		Me.GetCheckBox35().Name = StringTable.GetString(-1176793759)
		Me.GetCheckBox35().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox35().Size = New System.Drawing.Size(97, 20)
		Me.GetCheckBox35().TabIndex = 70
		Me.GetCheckBox35().Text = StringTable.GetString(-1176793731)
		Me.GetCheckBox35().UseVisualStyleBackColor = False
		'
		'CheckBox36
		'
		Me.GetCheckBox36().BackColor = System.Drawing.Color.White
		Me.GetCheckBox36().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox36().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox36().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetCheckBox36().Location = New System.Drawing.Point(116, 28)
		Me.GetCheckBox36().Name = StringTable.GetString(-1176793781)
		Me.GetCheckBox36().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox36().Size = New System.Drawing.Size(89, 20)
		Me.GetCheckBox36().TabIndex = 69
		Me.GetCheckBox36().Text = StringTable.GetString(-1176793818)
		Me.GetCheckBox36().UseVisualStyleBackColor = False
		'
		'CheckBox37
		'
		Me.GetCheckBox37().BackColor = System.Drawing.Color.White
		Me.GetCheckBox37().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox37().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox37().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetCheckBox37().Location = New System.Drawing.Point(208, 28)
		Me.GetCheckBox37().Name = StringTable.GetString(-1176793802)
		Me.GetCheckBox37().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox37().Size = New System.Drawing.Size(89, 20)
		Me.GetCheckBox37().TabIndex = 68
		Me.GetCheckBox37().Text = StringTable.GetString(-1176793855)
		Me.GetCheckBox37().UseVisualStyleBackColor = False
		'
		'CheckBox38
		'
		Me.GetCheckBox38().BackColor = System.Drawing.Color.White
		Me.GetCheckBox38().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox38().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox38().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetCheckBox38().Location = New System.Drawing.Point(299, 28)
		Me.GetCheckBox38().Name = StringTable.GetString(-1176793840)
		Me.GetCheckBox38().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox38().Size = New System.Drawing.Size(97, 20)
		Me.GetCheckBox38().TabIndex = 67
		Me.GetCheckBox38().Text = StringTable.GetString(-1176793367)
		Me.GetCheckBox38().UseVisualStyleBackColor = False
		Me.GetCheckBox38().Visible = False
		'
		'GroupBox39
		'
		Me.GetGroupBox39().BackColor = System.Drawing.Color.White
		Me.GetGroupBox39().Controls.Add(Me.GetCheckBox40())
		Me.GetGroupBox39().Controls.Add(Me.GetCheckBox41())
		Me.GetGroupBox39().Controls.Add(Me.GetCheckBox42())
		Me.GetGroupBox39().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetGroupBox39().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetGroupBox39().Location = New System.Drawing.Point(446, 369)
		Me.GetGroupBox39().Name = StringTable.GetString(-1176793402)
		Me.GetGroupBox39().Padding = New System.Windows.Forms.Padding(0)
		Me.GetGroupBox39().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetGroupBox39().Size = New System.Drawing.Size(400, 69)
		Me.GetGroupBox39().TabIndex = 130
		Me.GetGroupBox39().TabStop = False
		Me.GetGroupBox39().Text = StringTable.GetString(-1176793399)
		'
		'CheckBox40
		'
		Me.GetCheckBox40().BackColor = System.Drawing.Color.White
		Me.GetCheckBox40().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox40().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox40().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetCheckBox40().Location = New System.Drawing.Point(16, 28)
		Me.GetCheckBox40().Name = StringTable.GetString(-1176793439)
		Me.GetCheckBox40().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox40().Size = New System.Drawing.Size(89, 20)
		Me.GetCheckBox40().TabIndex = 59
		Me.GetCheckBox40().Text = StringTable.GetString(-1176793423)
		Me.GetCheckBox40().UseVisualStyleBackColor = False
		'
		'CheckBox41
		'
		Me.GetCheckBox41().BackColor = System.Drawing.Color.White
		Me.GetCheckBox41().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox41().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox41().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetCheckBox41().Location = New System.Drawing.Point(112, 28)
		Me.GetCheckBox41().Name = StringTable.GetString(-1176793469)
		Me.GetCheckBox41().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox41().Size = New System.Drawing.Size(73, 20)
		Me.GetCheckBox41().TabIndex = 58
		Me.GetCheckBox41().Text = StringTable.GetString(-1176793453)
		Me.GetCheckBox41().UseVisualStyleBackColor = False
		'
		'CheckBox42
		'
		Me.GetCheckBox42().BackColor = System.Drawing.Color.White
		Me.GetCheckBox42().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox42().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox42().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetCheckBox42().Location = New System.Drawing.Point(192, 28)
		Me.GetCheckBox42().Name = StringTable.GetString(-1176793499)
		Me.GetCheckBox42().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox42().Size = New System.Drawing.Size(89, 20)
		Me.GetCheckBox42().TabIndex = 57
		Me.GetCheckBox42().Text = StringTable.GetString(-1176793482)
		Me.GetCheckBox42().UseVisualStyleBackColor = False
		'
		'GroupBox43
		'
		Me.GetGroupBox43().BackColor = System.Drawing.Color.White
		Me.GetGroupBox43().Controls.Add(Me.GetCheckBox44())
		Me.GetGroupBox43().Controls.Add(Me.GetCheckBox45())
		Me.GetGroupBox43().Controls.Add(Me.GetCheckBox46())
		Me.GetGroupBox43().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetGroupBox43().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetGroupBox43().Location = New System.Drawing.Point(446, 294)
		Me.GetGroupBox43().Name = StringTable.GetString(-1176793479)
		Me.GetGroupBox43().Padding = New System.Windows.Forms.Padding(0)
		Me.GetGroupBox43().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetGroupBox43().Size = New System.Drawing.Size(400, 69)
		Me.GetGroupBox43().TabIndex = 129
		Me.GetGroupBox43().TabStop = False
		Me.GetGroupBox43().Text = StringTable.GetString(-1176793524)
		'
		'CheckBox44
		'
		Me.GetCheckBox44().BackColor = System.Drawing.Color.White
		Me.GetCheckBox44().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox44().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox44().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetCheckBox44().Location = New System.Drawing.Point(16, 28)
		Me.GetCheckBox44().Name = StringTable.GetString(-1176793562)
		Me.GetCheckBox44().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox44().Size = New System.Drawing.Size(89, 20)
		Me.GetCheckBox44().TabIndex = 55
		Me.GetCheckBox44().Text = StringTable.GetString(-1176793546)
		Me.GetCheckBox44().UseVisualStyleBackColor = False
		'
		'CheckBox45
		'
		Me.GetCheckBox45().BackColor = System.Drawing.Color.White
		Me.GetCheckBox45().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox45().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox45().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetCheckBox45().Location = New System.Drawing.Point(112, 28)
		Me.GetCheckBox45().Name = StringTable.GetString(-1176793593)
		Me.GetCheckBox45().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox45().Size = New System.Drawing.Size(73, 20)
		Me.GetCheckBox45().TabIndex = 54
		Me.GetCheckBox45().Text = StringTable.GetString(-1176793592)
		Me.GetCheckBox45().UseVisualStyleBackColor = False
		'
		'CheckBox46
		'
		Me.GetCheckBox46().BackColor = System.Drawing.Color.White
		Me.GetCheckBox46().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox46().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox46().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetCheckBox46().Location = New System.Drawing.Point(192, 28)
		Me.GetCheckBox46().Name = StringTable.GetString(-1176793574)
		Me.GetCheckBox46().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox46().Size = New System.Drawing.Size(89, 20)
		Me.GetCheckBox46().TabIndex = 53
		Me.GetCheckBox46().Text = StringTable.GetString(-1176793109)
		Me.GetCheckBox46().UseVisualStyleBackColor = False
		'
		'GroupBox47
		'
		Me.GetGroupBox47().BackColor = System.Drawing.Color.White
		Me.GetGroupBox47().Controls.Add(Me.GetTextBox48())
		Me.GetGroupBox47().Controls.Add(Me.GetTextBox49())
		Me.GetGroupBox47().Controls.Add(Me.GetTextBox50())
		Me.GetGroupBox47().Controls.Add(Me.GetTextBox51())
		Me.GetGroupBox47().Controls.Add(Me.GetTextBox52())
		Me.GetGroupBox47().Controls.Add(Me.GetLabel53())
		Me.GetGroupBox47().Controls.Add(Me.GetLabel54())
		Me.GetGroupBox47().Controls.Add(Me.GetLabel55())
		Me.GetGroupBox47().Controls.Add(Me.GetLabel56())
		Me.GetGroupBox47().Controls.Add(Me.GetLabel57())
		Me.GetGroupBox47().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetGroupBox47().ForeColor = System.Drawing.Color.Black
		Me.GetGroupBox47().Location = New System.Drawing.Point(852, 260)
		Me.GetGroupBox47().Name = StringTable.GetString(-1176784210)
		Me.GetGroupBox47().Padding = New System.Windows.Forms.Padding(0)
		Me.GetGroupBox47().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetGroupBox47().Size = New System.Drawing.Size(330, 225)
		Me.GetGroupBox47().TabIndex = 136
		Me.GetGroupBox47().TabStop = False
		Me.GetGroupBox47().Text = StringTable.GetString(-1176784207)
		'
		'TextBox48
		'
		Me.GetTextBox48().AcceptsReturn = True
		Me.GetTextBox48().BackColor = System.Drawing.Color.White
		Me.GetTextBox48().BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.GetTextBox48().Cursor = System.Windows.Forms.Cursors.IBeam
		Me.GetTextBox48().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetTextBox48().ForeColor = System.Drawing.SystemColors.WindowText
		Me.GetTextBox48().Location = New System.Drawing.Point(88, 43)
		Me.GetTextBox48().MaxLength = 0
		Me.GetTextBox48().Name = StringTable.GetString(-1176784255)
		Me.GetTextBox48().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetTextBox48().Size = New System.Drawing.Size(209, 16)
		Me.GetTextBox48().TabIndex = 10
		'
		'TextBox49
		'
		Me.GetTextBox49().AcceptsReturn = True
		Me.GetTextBox49().BackColor = System.Drawing.Color.White
		Me.GetTextBox49().BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.GetTextBox49().Cursor = System.Windows.Forms.Cursors.IBeam
		Me.GetTextBox49().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetTextBox49().ForeColor = System.Drawing.SystemColors.WindowText
		Me.GetTextBox49().Location = New System.Drawing.Point(88, 76)
		Me.GetTextBox49().MaxLength = 0
		Me.GetTextBox49().Name = StringTable.GetString(-1176784227)
		Me.GetTextBox49().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetTextBox49().Size = New System.Drawing.Size(209, 16)
		Me.GetTextBox49().TabIndex = 9
		'
		'TextBox50
		'
		Me.GetTextBox50().AcceptsReturn = True
		Me.GetTextBox50().BackColor = System.Drawing.Color.White
		Me.GetTextBox50().BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.GetTextBox50().Cursor = System.Windows.Forms.Cursors.IBeam
		Me.GetTextBox50().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetTextBox50().ForeColor = System.Drawing.SystemColors.WindowText
		Me.GetTextBox50().Location = New System.Drawing.Point(88, 109)
		Me.GetTextBox50().MaxLength = 0
		Me.GetTextBox50().Name = StringTable.GetString(-1176784278)
		Me.GetTextBox50().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetTextBox50().Size = New System.Drawing.Size(209, 16)
		Me.GetTextBox50().TabIndex = 8
		'
		'TextBox51
		'
		Me.GetTextBox51().AcceptsReturn = True
		Me.GetTextBox51().BackColor = System.Drawing.Color.White
		Me.GetTextBox51().BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.GetTextBox51().Cursor = System.Windows.Forms.Cursors.IBeam
		Me.GetTextBox51().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetTextBox51().ForeColor = System.Drawing.SystemColors.WindowText
		Me.GetTextBox51().Location = New System.Drawing.Point(88, 142)
		Me.GetTextBox51().MaxLength = 0
		Me.GetTextBox51().Name = StringTable.GetString(-1176784314)
		Me.GetTextBox51().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetTextBox51().Size = New System.Drawing.Size(209, 16)
		Me.GetTextBox51().TabIndex = 7
		'
		'TextBox52
		'
		Me.GetTextBox52().AcceptsReturn = True
		Me.GetTextBox52().BackColor = System.Drawing.Color.White
		Me.GetTextBox52().BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.GetTextBox52().Cursor = System.Windows.Forms.Cursors.IBeam
		Me.GetTextBox52().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetTextBox52().ForeColor = System.Drawing.SystemColors.WindowText
		Me.GetTextBox52().Location = New System.Drawing.Point(88, 175)
		Me.GetTextBox52().MaxLength = 0
		Me.GetTextBox52().Name = StringTable.GetString(-1176784303)
		Me.GetTextBox52().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetTextBox52().Size = New System.Drawing.Size(209, 16)
		Me.GetTextBox52().TabIndex = 6
		'
		'Label53
		'
		Me.GetLabel53().BackColor = System.Drawing.Color.Transparent
		Me.GetLabel53().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetLabel53().ForeColor = System.Drawing.Color.Black
		Me.GetLabel53().Location = New System.Drawing.Point(17, 177)
		Me.GetLabel53().Name = StringTable.GetString(-1176785382)
		Me.GetLabel53().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetLabel53().Size = New System.Drawing.Size(41, 23)
		Me.GetLabel53().TabIndex = 15
		Me.GetLabel53().Text = StringTable.GetString(-1176785850)
		'
		'Label54
		'
		Me.GetLabel54().BackColor = System.Drawing.Color.Transparent
		Me.GetLabel54().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetLabel54().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetLabel54().ForeColor = System.Drawing.Color.Black
		Me.GetLabel54().Location = New System.Drawing.Point(16, 78)
		Me.GetLabel54().Name = StringTable.GetString(-1176784958)
		Me.GetLabel54().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetLabel54().Size = New System.Drawing.Size(57, 23)
		Me.GetLabel54().TabIndex = 14
		Me.GetLabel54().Text = StringTable.GetString(-1176785773)
		'
		'Label55
		'
		Me.GetLabel55().BackColor = System.Drawing.Color.Transparent
		Me.GetLabel55().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetLabel55().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetLabel55().ForeColor = System.Drawing.Color.Black
		Me.GetLabel55().Location = New System.Drawing.Point(16, 45)
		Me.GetLabel55().Name = StringTable.GetString(-1176785489)
		Me.GetLabel55().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetLabel55().Size = New System.Drawing.Size(65, 23)
		Me.GetLabel55().TabIndex = 13
		Me.GetLabel55().Text = StringTable.GetString(-1176785790)
		'
		'Label56
		'
		Me.GetLabel56().BackColor = System.Drawing.Color.Transparent
		Me.GetLabel56().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetLabel56().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetLabel56().ForeColor = System.Drawing.Color.Black
		Me.GetLabel56().Location = New System.Drawing.Point(16, 144)
		Me.GetLabel56().Name = StringTable.GetString(-1176782945)
		Me.GetLabel56().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetLabel56().Size = New System.Drawing.Size(65, 23)
		Me.GetLabel56().TabIndex = 12
		Me.GetLabel56().Text = StringTable.GetString(-1176785802)
		'
		'Label57
		'
		Me.GetLabel57().BackColor = System.Drawing.Color.Transparent
		Me.GetLabel57().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetLabel57().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetLabel57().ForeColor = System.Drawing.Color.Black
		Me.GetLabel57().Location = New System.Drawing.Point(17, 111)
		Me.GetLabel57().Name = StringTable.GetString(-1176784351)
		Me.GetLabel57().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetLabel57().Size = New System.Drawing.Size(57, 23)
		Me.GetLabel57().TabIndex = 11
		Me.GetLabel57().Text = StringTable.GetString(-1176785819)
		'
		'GroupBox58
		'
		Me.GetGroupBox58().BackColor = System.Drawing.Color.White
		Me.GetGroupBox58().Controls.Add(Me.GetComboBox59())
		Me.GetGroupBox58().Controls.Add(Me.GetComboBox60())
		Me.GetGroupBox58().Controls.Add(Me.GetComboBox61())
		Me.GetGroupBox58().Controls.Add(Me.GetComboBox62())
		Me.GetGroupBox58().Controls.Add(Me.GetComboBox63())
		Me.GetGroupBox58().Controls.Add(Me.GetButton64())
		Me.GetGroupBox58().Controls.Add(Me.GetButton65())
		Me.GetGroupBox58().Controls.Add(Me.GetButton66())
		Me.GetGroupBox58().Controls.Add(Me.GetButton67())
		Me.GetGroupBox58().Controls.Add(Me.GetLabel68())
		Me.GetGroupBox58().Controls.Add(Me.GetLabel69())
		Me.GetGroupBox58().Controls.Add(Me.GetLabel70())
		Me.GetGroupBox58().Controls.Add(Me.GetLabel71())
		Me.GetGroupBox58().Controls.Add(Me.GetLabel72())
		Me.GetGroupBox58().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetGroupBox58().ForeColor = System.Drawing.Color.Black
		Me.GetGroupBox58().Location = New System.Drawing.Point(852, 40)
		Me.GetGroupBox58().Name = StringTable.GetString(-1176783526)
		Me.GetGroupBox58().Padding = New System.Windows.Forms.Padding(0)
		Me.GetGroupBox58().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetGroupBox58().Size = New System.Drawing.Size(330, 214)
		Me.GetGroupBox58().TabIndex = 135
		Me.GetGroupBox58().TabStop = False
		Me.GetGroupBox58().Text = StringTable.GetString(-1176794973)
		'
		'ComboBox59
		'
		Me.GetComboBox59().BackColor = System.Drawing.SystemColors.Window
		Me.GetComboBox59().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetComboBox59().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetComboBox59().ForeColor = System.Drawing.SystemColors.WindowText
		Me.GetComboBox59().Location = New System.Drawing.Point(88, 164)
		Me.GetComboBox59().Name = StringTable.GetString(-1176783252)
		Me.GetComboBox59().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetComboBox59().Size = New System.Drawing.Size(137, 23)
		Me.GetComboBox59().TabIndex = 25
		'
		'ComboBox60
		'
		Me.GetComboBox60().BackColor = System.Drawing.SystemColors.Window
		Me.GetComboBox60().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetComboBox60().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetComboBox60().ForeColor = System.Drawing.SystemColors.WindowText
		Me.GetComboBox60().Location = New System.Drawing.Point(88, 65)
		Me.GetComboBox60().Name = StringTable.GetString(-1176783202)
		Me.GetComboBox60().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetComboBox60().Size = New System.Drawing.Size(137, 23)
		Me.GetComboBox60().TabIndex = 24
		'
		'ComboBox61
		'
		Me.GetComboBox61().BackColor = System.Drawing.SystemColors.Window
		Me.GetComboBox61().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetComboBox61().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetComboBox61().ForeColor = System.Drawing.SystemColors.WindowText
		Me.GetComboBox61().Location = New System.Drawing.Point(88, 131)
		Me.GetComboBox61().Name = StringTable.GetString(-1176783230)
		Me.GetComboBox61().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetComboBox61().Size = New System.Drawing.Size(137, 23)
		Me.GetComboBox61().TabIndex = 23
		'
		'ComboBox62
		'
		Me.GetComboBox62().BackColor = System.Drawing.SystemColors.Window
		Me.GetComboBox62().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetComboBox62().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetComboBox62().ForeColor = System.Drawing.SystemColors.WindowText
		Me.GetComboBox62().Location = New System.Drawing.Point(88, 32)
		Me.GetComboBox62().Name = StringTable.GetString(-1176783179)
		Me.GetComboBox62().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetComboBox62().Size = New System.Drawing.Size(137, 23)
		Me.GetComboBox62().TabIndex = 22
		'
		'ComboBox63
		'
		Me.GetComboBox63().BackColor = System.Drawing.SystemColors.Window
		Me.GetComboBox63().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetComboBox63().DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.GetComboBox63().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
		Me.GetComboBox63().ForeColor = System.Drawing.SystemColors.WindowText
		Me.GetComboBox63().Location = New System.Drawing.Point(88, 98)
		Me.GetComboBox63().Name = StringTable.GetString(-1176783144)
		Me.GetComboBox63().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetComboBox63().Size = New System.Drawing.Size(137, 23)
		Me.GetComboBox63().TabIndex = 21
		'
		'Button64
		'
		Me.GetButton64().BackColor = System.Drawing.Color.White
		Me.GetButton64().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetButton64().FlatAppearance.BorderSize = 0
		Me.GetButton64().FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.GetButton64().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetButton64().ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
		Me.GetButton64().Location = New System.Drawing.Point(243, 27)
		Me.GetButton64().Name = StringTable.GetString(-1176783154)
		Me.GetButton64().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetButton64().Size = New System.Drawing.Size(80, 29)
		Me.GetButton64().TabIndex = 20
		Me.GetButton64().Text = StringTable.GetString(-1176783595)
		Me.GetButton64().UseVisualStyleBackColor = False
		'
		'Button65
		'
		Me.GetButton65().BackColor = System.Drawing.Color.White
		Me.GetButton65().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetButton65().FlatAppearance.BorderSize = 0
		Me.GetButton65().FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.GetButton65().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetButton65().ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
		Me.GetButton65().Location = New System.Drawing.Point(243, 61)
		Me.GetButton65().Name = StringTable.GetString(-1176783117)
		Me.GetButton65().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetButton65().Size = New System.Drawing.Size(80, 29)
		Me.GetButton65().TabIndex = 19
		Me.GetButton65().Text = StringTable.GetString(-1176783595)
		Me.GetButton65().UseVisualStyleBackColor = False
		'
		'Button66
		'
		Me.GetButton66().BackColor = System.Drawing.Color.White
		Me.GetButton66().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetButton66().FlatAppearance.BorderSize = 0
		Me.GetButton66().FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.GetButton66().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetButton66().ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
		Me.GetButton66().Location = New System.Drawing.Point(243, 126)
		Me.GetButton66().Name = StringTable.GetString(-1176783590)
		Me.GetButton66().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetButton66().Size = New System.Drawing.Size(80, 29)
		Me.GetButton66().TabIndex = 18
		Me.GetButton66().Text = StringTable.GetString(-1176783595)
		Me.GetButton66().UseVisualStyleBackColor = False
		'
		'Button67
		'
		Me.GetButton67().BackColor = System.Drawing.Color.White
		Me.GetButton67().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetButton67().FlatAppearance.BorderSize = 0
		Me.GetButton67().FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.GetButton67().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetButton67().ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
		Me.GetButton67().Location = New System.Drawing.Point(243, 159)
		Me.GetButton67().Name = StringTable.GetString(-1176783609)
		Me.GetButton67().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetButton67().Size = New System.Drawing.Size(80, 29)
		Me.GetButton67().TabIndex = 17
		Me.GetButton67().Text = StringTable.GetString(-1176783595)
		Me.GetButton67().UseVisualStyleBackColor = False
		'
		'Label68
		'
		Me.GetLabel68().BackColor = System.Drawing.Color.Transparent
		Me.GetLabel68().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetLabel68().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetLabel68().ForeColor = System.Drawing.Color.Black
		Me.GetLabel68().Location = New System.Drawing.Point(17, 166)
		Me.GetLabel68().Name = StringTable.GetString(-1176785364)
		Me.GetLabel68().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetLabel68().Size = New System.Drawing.Size(41, 23)
		Me.GetLabel68().TabIndex = 30
		Me.GetLabel68().Text = StringTable.GetString(-1176785850)
		'
		'Label69
		'
		Me.GetLabel69().BackColor = System.Drawing.Color.Transparent
		Me.GetLabel69().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetLabel69().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetLabel69().ForeColor = System.Drawing.Color.Black
		Me.GetLabel69().Location = New System.Drawing.Point(16, 69)
		Me.GetLabel69().Name = StringTable.GetString(-1176785343)
		Me.GetLabel69().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetLabel69().Size = New System.Drawing.Size(57, 23)
		Me.GetLabel69().TabIndex = 29
		Me.GetLabel69().Text = StringTable.GetString(-1176785773)
		'
		'Label70
		'
		Me.GetLabel70().BackColor = System.Drawing.Color.Transparent
		Me.GetLabel70().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetLabel70().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetLabel70().ForeColor = System.Drawing.Color.Black
		Me.GetLabel70().Location = New System.Drawing.Point(16, 36)
		Me.GetLabel70().Name = StringTable.GetString(-1176783235)
		Me.GetLabel70().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetLabel70().Size = New System.Drawing.Size(65, 23)
		Me.GetLabel70().TabIndex = 28
		Me.GetLabel70().Text = StringTable.GetString(-1176785790)
		'
		'Label71
		'
		Me.GetLabel71().BackColor = System.Drawing.Color.Transparent
		Me.GetLabel71().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetLabel71().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetLabel71().ForeColor = System.Drawing.Color.Black
		Me.GetLabel71().Location = New System.Drawing.Point(17, 136)
		Me.GetLabel71().Name = StringTable.GetString(-1176785250)
		Me.GetLabel71().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetLabel71().Size = New System.Drawing.Size(65, 23)
		Me.GetLabel71().TabIndex = 27
		Me.GetLabel71().Text = StringTable.GetString(-1176785802)
		'
		'Label72
		'
		Me.GetLabel72().BackColor = System.Drawing.Color.Transparent
		Me.GetLabel72().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetLabel72().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetLabel72().ForeColor = System.Drawing.Color.Black
		Me.GetLabel72().Location = New System.Drawing.Point(16, 103)
		Me.GetLabel72().Name = StringTable.GetString(-1176785548)
		Me.GetLabel72().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetLabel72().Size = New System.Drawing.Size(57, 23)
		Me.GetLabel72().TabIndex = 26
		Me.GetLabel72().Text = StringTable.GetString(-1176785819)
		'
		'GroupBox73
		'
		Me.GetGroupBox73().BackColor = System.Drawing.Color.White
		Me.GetGroupBox73().Controls.Add(Me.GetCheckBox74())
		Me.GetGroupBox73().Controls.Add(Me.GetCheckBox75())
		Me.GetGroupBox73().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetGroupBox73().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetGroupBox73().Location = New System.Drawing.Point(852, 491)
		Me.GetGroupBox73().Name = StringTable.GetString(-1176782901)
		Me.GetGroupBox73().Padding = New System.Windows.Forms.Padding(0)
		Me.GetGroupBox73().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetGroupBox73().Size = New System.Drawing.Size(330, 60)
		Me.GetGroupBox73().TabIndex = 137
		Me.GetGroupBox73().TabStop = False
		Me.GetGroupBox73().Text = StringTable.GetString(-1176793091)
		'
		'CheckBox74
		'
		Me.GetCheckBox74().BackColor = System.Drawing.Color.White
		Me.GetCheckBox74().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox74().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox74().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetCheckBox74().Location = New System.Drawing.Point(142, 23)
		Me.GetCheckBox74().Name = StringTable.GetString(-1176794994)
		Me.GetCheckBox74().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox74().Size = New System.Drawing.Size(181, 20)
		Me.GetCheckBox74().TabIndex = 95
		Me.GetCheckBox74().Text = StringTable.GetString(-1176794981)
		Me.GetCheckBox74().UseVisualStyleBackColor = False
		'
		'CheckBox75
		'
		Me.GetCheckBox75().BackColor = System.Drawing.Color.White
		Me.GetCheckBox75().Cursor = System.Windows.Forms.Cursors.Default
		Me.GetCheckBox75().Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCheckBox75().ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetCheckBox75().Location = New System.Drawing.Point(16, 23)
		Me.GetCheckBox75().Name = StringTable.GetString(-1176793167)
		Me.GetCheckBox75().RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetCheckBox75().Size = New System.Drawing.Size(120, 20)
		Me.GetCheckBox75().TabIndex = 94
		Me.GetCheckBox75().Text = StringTable.GetString(-1176793202)
		Me.GetCheckBox75().UseVisualStyleBackColor = False
		'
		'OptionsForm6
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(1234, 661)
		Me.Controls.Add(Me.GetGroupBox73())
		Me.Controls.Add(Me.GetGroupBox47())
		Me.Controls.Add(Me.GetGroupBox58())
		Me.Controls.Add(Me.GetGroupBox13())
		Me.Controls.Add(Me.GetGroupBox21())
		Me.Controls.Add(Me.GetGroupBox34())
		Me.Controls.Add(Me.GetGroupBox39())
		Me.Controls.Add(Me.GetGroupBox43())
		Me.Controls.Add(Me.GetGroupBox6())
		Me.Controls.Add(Me.GetPanel1())
		Me.Controls.Add(Me.GetPrimaryGroup())
		Me.Controls.Add(Me.GetSecondaryGroup())
		Me.Controls.Add(Me.GetThirdTextBox())
		Me.Controls.Add(Me.GetThirdLabel())
		Me.Controls.Add(Me.GetFourthLabel())
		Me.Controls.Add(Me.GetFifthLabel())
		Me.Controls.Add(Me.GetSixthLabel())
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font(StringTable.GetString(-1176785151), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject(StringTable.GetString(-1176785133)), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 23)
		Me.MaximizeBox = False
		Me.Name = StringTable.GetString(-1176790865)
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = StringTable.GetString(-1176790912)
		Me.GetPrimaryGroup().ResumeLayout(False)
		Me.GetPrimaryGroup().PerformLayout()
		Me.GetSecondaryGroup().ResumeLayout(False)
		Me.GetPanel1().ResumeLayout(False)
		Me.GetGroupBox6().ResumeLayout(False)
		Me.GetGroupBox6().PerformLayout()
		Me.GetGroupBox13().ResumeLayout(False)
		Me.GetGroupBox21().ResumeLayout(False)
		Me.GetGroupBox34().ResumeLayout(False)
		Me.GetGroupBox39().ResumeLayout(False)
		Me.GetGroupBox43().ResumeLayout(False)
		Me.GetGroupBox47().ResumeLayout(False)
		Me.GetGroupBox47().PerformLayout()
		Me.GetGroupBox58().ResumeLayout(False)
		Me.GetGroupBox73().ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
