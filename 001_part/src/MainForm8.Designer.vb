Partial Friend NotInheritable Class MainForm8
    Inherits System.Windows.Forms.Form

    Private _contentPanel As Panel
    Private _firstButton As Button
    Private _secondButton As Button
    Private _thirdButton As Button
    Private _firstCheckBox As CheckBox
    Private _firstGroupBox As GroupBox
    Private _secondCheckBox As CheckBox
    Private _thirdCheckBox As CheckBox
    Private _fourthCheckBox As CheckBox
    Private _fifthCheckBox As CheckBox
    Private _sixthCheckBox As CheckBox
    Private _seventhCheckBox As CheckBox
    Private _eighthCheckBox As CheckBox
    Private _secondGroupBox As GroupBox
    Private _ninthCheckBox As CheckBox
    Private _tenthCheckBox As CheckBox
    Private _eleventhCheckBox As CheckBox
    Private _twelfthCheckBox As CheckBox
    Private _thirteenthCheckBox As CheckBox
    Private _fourteenthCheckBox As CheckBox
    Private _fifteenthCheckBox As CheckBox
    Private _sixteenthCheckBox As CheckBox
    Private _seventeenthCheckBox As CheckBox
    Private _eighteenthCheckBox As CheckBox
    Private _nineteenthCheckBox As CheckBox
    Private _twentiethCheckBox As CheckBox
    Private _thirdGroupBox As GroupBox
    Private _twentyFirstCheckBox As CheckBox
    Private _twentySecondCheckBox As CheckBox
    Private _twentyThirdCheckBox As CheckBox
    Private _twentyFourthCheckBox As CheckBox
    Private _fourthGroupBox As GroupBox
    Private _twentyFifthCheckBox As CheckBox
    Private _twentySixthCheckBox As CheckBox
    Private _twentySeventhCheckBox As CheckBox
    Private _fifthGroupBox As GroupBox
    Private _twentyEighthCheckBox As CheckBox
    Private _twentyNinthCheckBox As CheckBox
    Private _thirtiethCheckBox As CheckBox
    Private _sixthGroupBox As GroupBox
    Private _firstTextBox As TextBox
    Private _secondTextBox As TextBox
    Private _thirdTextBox As TextBox
    Private _fourthTextBox As TextBox
    Private _fifthTextBox As TextBox
    Private _firstLabel As Label
    Private _secondLabel As Label
    Private _thirdLabel As Label
    Private _fourthLabel As Label
    Private _fifthLabel As Label
    Private _seventhGroupBox As GroupBox
    Private _firstComboBox As ComboBox
    Private _secondComboBox As ComboBox
    Private _thirdComboBox As ComboBox
    Private _fourthComboBox As ComboBox
    Private _fifthComboBox As ComboBox
    Private _fourthButton As Button
    Private _fifthButton As Button

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.SetContentPanel(New System.Windows.Forms.Panel)
        Me.SetFirstButton(New System.Windows.Forms.Button)
        Me.SetSecondButton(New System.Windows.Forms.Button)
        Me.SetThirdButton(New System.Windows.Forms.Button)
        Me.SetFirstCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetFirstGroupBox(New System.Windows.Forms.GroupBox)
        Me.SetSecondCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetThirdCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetFourthCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetFifthCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetSixthCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetSeventhCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetEighthCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetSecondGroupBox(New System.Windows.Forms.GroupBox)
        Me.SetNinthCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetTenthCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetEleventhCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetTwelfthCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetThirteenthCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetFourteenthCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetFifteenthCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetSixteenthCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetSeventeenthCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetEighteenthCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetNineteenthCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetTwentiethCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetThirdGroupBox(New System.Windows.Forms.GroupBox)
        Me.SetTwentyFirstCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetTwentySecondCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetTwentyThirdCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetTwentyFourthCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetFourthGroupBox(New System.Windows.Forms.GroupBox)
        Me.SetTwentyFifthCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetTwentySixthCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetTwentySeventhCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetFifthGroupBox(New System.Windows.Forms.GroupBox)
        Me.SetTwentyEighthCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetTwentyNinthCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetThirtiethCheckBox(New System.Windows.Forms.CheckBox)
        Me.SetSixthGroupBox(New System.Windows.Forms.GroupBox)
        Me.SetFirstTextBox(New System.Windows.Forms.TextBox)
        Me.SetSecondTextBox(New System.Windows.Forms.TextBox)
        Me.SetThirdTextBox(New System.Windows.Forms.TextBox)
        Me.SetFourthTextBox(New System.Windows.Forms.TextBox)
        Me.SetFifthTextBox(New System.Windows.Forms.TextBox)
        Me.SetFirstLabel(New System.Windows.Forms.Label)
        Me.SetSecondLabel(New System.Windows.Forms.Label)
        Me.SetThirdLabel(New System.Windows.Forms.Label)
        Me.SetFourthLabel(New System.Windows.Forms.Label)
        Me.SetFifthLabel(New System.Windows.Forms.Label)
        Me.SetSeventhGroupBox(New System.Windows.Forms.GroupBox)
        Me.SetFirstComboBox(New System.Windows.Forms.ComboBox)
        Me.SetSecondComboBox(New System.Windows.Forms.ComboBox)
        Me.SetThirdComboBox(New System.Windows.Forms.ComboBox)
        Me.SetFourthComboBox(New System.Windows.Forms.ComboBox)
        Me.SetFifthComboBox(New System.Windows.Forms.ComboBox)
        Me.SetFourthButton(New System.Windows.Forms.Button)
        Me._fifthButton = New System.Windows.Forms.Button
        Me._contentPanel.SuspendLayout()
        Me._firstGroupBox.SuspendLayout()
        Me._secondGroupBox.SuspendLayout()
        Me._thirdGroupBox.SuspendLayout()
        Me._fourthGroupBox.SuspendLayout()
        Me._fifthGroupBox.SuspendLayout()
        Me._sixthGroupBox.SuspendLayout()
        Me._seventhGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        '_contentPanel
        '
        Me._contentPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._contentPanel.Controls.Add(Me._firstButton)
        Me._contentPanel.Controls.Add(Me._secondButton)
        Me._contentPanel.Controls.Add(Me._thirdButton)
        Me._contentPanel.Controls.Add(Me._firstCheckBox)
        Me._contentPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me._contentPanel.Location = New System.Drawing.Point(0, 592)
        Me._contentPanel.Name = "_contentPanel"
        Me._contentPanel.Size = New System.Drawing.Size(1234, 69)
        Me._contentPanel.TabIndex = 92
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
        '_firstCheckBox
        '
        Me._firstCheckBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._firstCheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._firstCheckBox.Location = New System.Drawing.Point(716, 25)
        Me._firstCheckBox.Name = "_firstCheckBox"
        Me._firstCheckBox.Size = New System.Drawing.Size(145, 29)
        Me._firstCheckBox.TabIndex = 65
        Me._firstCheckBox.Text = "Program Komunikasi"
        '
        '_firstGroupBox
        '
        Me._firstGroupBox.BackColor = System.Drawing.Color.White
        Me._firstGroupBox.Controls.Add(Me._secondCheckBox)
        Me._firstGroupBox.Controls.Add(Me._thirdCheckBox)
        Me._firstGroupBox.Controls.Add(Me._fourthCheckBox)
        Me._firstGroupBox.Controls.Add(Me._fifthCheckBox)
        Me._firstGroupBox.Controls.Add(Me._sixthCheckBox)
        Me._firstGroupBox.Controls.Add(Me._seventhCheckBox)
        Me._firstGroupBox.Controls.Add(Me._eighthCheckBox)
        Me._firstGroupBox.Location = New System.Drawing.Point(446, 186)
        Me._firstGroupBox.Name = "_firstGroupBox"
        Me._firstGroupBox.Size = New System.Drawing.Size(400, 104)
        Me._firstGroupBox.TabIndex = 134
        Me._firstGroupBox.Text = "Grafik Short"
        '
        '_secondCheckBox
        '
        Me._secondCheckBox.Location = New System.Drawing.Point(16, 32)
        Me._secondCheckBox.Name = "_secondCheckBox"
        Me._secondCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._secondCheckBox.TabIndex = 51
        Me._secondCheckBox.Text = "IC SUM"
        '
        '_thirdCheckBox
        '
        Me._thirdCheckBox.Location = New System.Drawing.Point(208, 30)
        Me._thirdCheckBox.Name = "_thirdCheckBox"
        Me._thirdCheckBox.Size = New System.Drawing.Size(89, 23)
        Me._thirdCheckBox.TabIndex = 50
        Me._thirdCheckBox.Text = "PREC"
        '
        '_fourthCheckBox
        '
        Me._fourthCheckBox.Location = New System.Drawing.Point(112, 32)
        Me._fourthCheckBox.Name = "_fourthCheckBox"
        Me._fourthCheckBox.Size = New System.Drawing.Size(73, 23)
        Me._fourthCheckBox.TabIndex = 49
        Me._fourthCheckBox.Text = "TEMPERATUR"
        '
        '_fifthCheckBox
        '
        Me._fifthCheckBox.Location = New System.Drawing.Point(16, 63)
        Me._fifthCheckBox.Name = "_fifthCheckBox"
        Me._fifthCheckBox.Size = New System.Drawing.Size(89, 23)
        Me._fifthCheckBox.TabIndex = 48
        Me._fifthCheckBox.Text = "MOISTURE"
        '
        '_sixthCheckBox
        '
        Me._sixthCheckBox.Location = New System.Drawing.Point(304, 29)
        Me._sixthCheckBox.Name = "_sixthCheckBox"
        Me._sixthCheckBox.Size = New System.Drawing.Size(73, 23)
        Me._sixthCheckBox.TabIndex = 47
        Me._sixthCheckBox.Text = "KETERANGAN"
        '
        '_seventhCheckBox
        '
        Me._seventhCheckBox.Location = New System.Drawing.Point(208, 63)
        Me._seventhCheckBox.Name = "_seventhCheckBox"
        Me._seventhCheckBox.Size = New System.Drawing.Size(65, 23)
        Me._seventhCheckBox.TabIndex = 46
        Me._seventhCheckBox.Text = "IC NI"
        '
        '_eighthCheckBox
        '
        Me._eighthCheckBox.Location = New System.Drawing.Point(112, 63)
        Me._eighthCheckBox.Name = "_eighthCheckBox"
        Me._eighthCheckBox.Size = New System.Drawing.Size(81, 23)
        Me._eighthCheckBox.TabIndex = 45
        Me._eighthCheckBox.Text = "Hari"
        '
        '_secondGroupBox
        '
        Me._secondGroupBox.BackColor = System.Drawing.Color.White
        Me._secondGroupBox.Controls.Add(Me._ninthCheckBox)
        Me._secondGroupBox.Controls.Add(Me._tenthCheckBox)
        Me._secondGroupBox.Controls.Add(Me._eleventhCheckBox)
        Me._secondGroupBox.Controls.Add(Me._twelfthCheckBox)
        Me._secondGroupBox.Controls.Add(Me._thirteenthCheckBox)
        Me._secondGroupBox.Controls.Add(Me._fourteenthCheckBox)
        Me._secondGroupBox.Controls.Add(Me._fifteenthCheckBox)
        Me._secondGroupBox.Controls.Add(Me._sixteenthCheckBox)
        Me._secondGroupBox.Controls.Add(Me._seventeenthCheckBox)
        Me._secondGroupBox.Controls.Add(Me._eighteenthCheckBox)
        Me._secondGroupBox.Controls.Add(Me._nineteenthCheckBox)
        Me._secondGroupBox.Controls.Add(Me._twentiethCheckBox)
        Me._secondGroupBox.Location = New System.Drawing.Point(446, 40)
        Me._secondGroupBox.Name = "_secondGroupBox"
        Me._secondGroupBox.Size = New System.Drawing.Size(400, 138)
        Me._secondGroupBox.TabIndex = 133
        Me._secondGroupBox.Text = "CHECKBOX LOKASI"
        '
        '_ninthCheckBox
        '
        Me._ninthCheckBox.Location = New System.Drawing.Point(304, 32)
        Me._ninthCheckBox.Name = "_ninthCheckBox"
        Me._ninthCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._ninthCheckBox.TabIndex = 35
        Me._ninthCheckBox.Text = "JENIS LIMBAH"
        '
        '_tenthCheckBox
        '
        Me._tenthCheckBox.Location = New System.Drawing.Point(16, 63)
        Me._tenthCheckBox.Name = "_tenthCheckBox"
        Me._tenthCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._tenthCheckBox.TabIndex = 43
        Me._tenthCheckBox.Text = "BUKA TUTUP"
        '
        '_eleventhCheckBox
        '
        Me._eleventhCheckBox.Location = New System.Drawing.Point(112, 96)
        Me._eleventhCheckBox.Name = "_eleventhCheckBox"
        Me._eleventhCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._eleventhCheckBox.TabIndex = 42
        Me._eleventhCheckBox.Text = "MISTING"
        '
        '_twelfthCheckBox
        '
        Me._twelfthCheckBox.Location = New System.Drawing.Point(112, 63)
        Me._twelfthCheckBox.Name = "_twelfthCheckBox"
        Me._twelfthCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._twelfthCheckBox.TabIndex = 41
        Me._twelfthCheckBox.Text = "SUARA"
        '
        '_thirteenthCheckBox
        '
        Me._thirteenthCheckBox.Location = New System.Drawing.Point(112, 32)
        Me._thirteenthCheckBox.Name = "_thirteenthCheckBox"
        Me._thirteenthCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._thirteenthCheckBox.TabIndex = 40
        Me._thirteenthCheckBox.Text = "LAMPU"
        '
        '_fourteenthCheckBox
        '
        Me._fourteenthCheckBox.Location = New System.Drawing.Point(208, 96)
        Me._fourteenthCheckBox.Name = "_fourteenthCheckBox"
        Me._fourteenthCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._fourteenthCheckBox.TabIndex = 39
        Me._fourteenthCheckBox.Text = "JENIS KIPAS"
        '
        '_fifteenthCheckBox
        '
        Me._fifteenthCheckBox.Location = New System.Drawing.Point(16, 96)
        Me._fifteenthCheckBox.Name = "_fifteenthCheckBox"
        Me._fifteenthCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._fifteenthCheckBox.TabIndex = 38
        Me._fifteenthCheckBox.Text = "PEMANAS"
        '
        '_sixteenthCheckBox
        '
        Me._sixteenthCheckBox.Location = New System.Drawing.Point(208, 32)
        Me._sixteenthCheckBox.Name = "_sixteenthCheckBox"
        Me._sixteenthCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._sixteenthCheckBox.TabIndex = 37
        Me._sixteenthCheckBox.Text = "CURTAIN"
        '
        '_seventeenthCheckBox
        '
        Me._seventeenthCheckBox.Location = New System.Drawing.Point(208, 63)
        Me._seventeenthCheckBox.Name = "_seventeenthCheckBox"
        Me._seventeenthCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._seventeenthCheckBox.TabIndex = 36
        Me._seventeenthCheckBox.Text = StringTable.GetString(-1176794085)
        '
        '_eighteenthCheckBox
        '
        Me._eighteenthCheckBox.Location = New System.Drawing.Point(16, 32)
        Me._eighteenthCheckBox.Name = "_eighteenthCheckBox"
        Me._eighteenthCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._eighteenthCheckBox.TabIndex = 34
        Me._eighteenthCheckBox.Text = "LAMPU"
        '
        '_nineteenthCheckBox
        '
        Me._nineteenthCheckBox.Location = New System.Drawing.Point(304, 63)
        Me._nineteenthCheckBox.Name = "_nineteenthCheckBox"
        Me._nineteenthCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._nineteenthCheckBox.TabIndex = 33
        Me._nineteenthCheckBox.Text = StringTable.GetString(-1176793646)
        '
        '_twentiethCheckBox
        '
        Me._twentiethCheckBox.Location = New System.Drawing.Point(304, 96)
        Me._twentiethCheckBox.Name = "_twentiethCheckBox"
        Me._twentiethCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._twentiethCheckBox.TabIndex = 32
        Me._twentiethCheckBox.Text = "LIMBAH"
        '
        '_thirdGroupBox
        '
        Me._thirdGroupBox.BackColor = System.Drawing.Color.White
        Me._thirdGroupBox.Controls.Add(Me._twentyFirstCheckBox)
        Me._thirdGroupBox.Controls.Add(Me._twentySecondCheckBox)
        Me._thirdGroupBox.Controls.Add(Me._twentyThirdCheckBox)
        Me._thirdGroupBox.Controls.Add(Me._twentyFourthCheckBox)
        Me._thirdGroupBox.Location = New System.Drawing.Point(446, 447)
        Me._thirdGroupBox.Name = "_thirdGroupBox"
        Me._thirdGroupBox.Size = New System.Drawing.Size(400, 69)
        Me._thirdGroupBox.TabIndex = 132
        Me._thirdGroupBox.Text = "Grafik Update"
        '
        '_twentyFirstCheckBox
        '
        Me._twentyFirstCheckBox.Location = New System.Drawing.Point(16, 28)
        Me._twentyFirstCheckBox.Name = "_twentyFirstCheckBox"
        Me._twentyFirstCheckBox.Size = New System.Drawing.Size(97, 20)
        Me._twentyFirstCheckBox.TabIndex = 70
        Me._twentyFirstCheckBox.Text = "Minimum"
        '
        '_twentySecondCheckBox
        '
        Me._twentySecondCheckBox.Location = New System.Drawing.Point(116, 28)
        Me._twentySecondCheckBox.Name = "_twentySecondCheckBox"
        Me._twentySecondCheckBox.Size = New System.Drawing.Size(89, 20)
        Me._twentySecondCheckBox.TabIndex = 69
        Me._twentySecondCheckBox.Text = "Maximum"
        '
        '_twentyThirdCheckBox
        '
        Me._twentyThirdCheckBox.Location = New System.Drawing.Point(208, 28)
        Me._twentyThirdCheckBox.Name = "_twentyThirdCheckBox"
        Me._twentyThirdCheckBox.Size = New System.Drawing.Size(89, 20)
        Me._twentyThirdCheckBox.TabIndex = 68
        Me._twentyThirdCheckBox.Text = "Rata-Rata"
        '
        '_twentyFourthCheckBox
        '
        Me._twentyFourthCheckBox.Location = New System.Drawing.Point(299, 28)
        Me._twentyFourthCheckBox.Name = "_twentyFourthCheckBox"
        Me._twentyFourthCheckBox.Size = New System.Drawing.Size(97, 20)
        Me._twentyFourthCheckBox.TabIndex = 67
        Me._twentyFourthCheckBox.Text = "Luwet"
        Me._twentyFourthCheckBox.Visible = False
        '
        '_fourthGroupBox
        '
        Me._fourthGroupBox.BackColor = System.Drawing.Color.White
        Me._fourthGroupBox.Controls.Add(Me._twentyFifthCheckBox)
        Me._fourthGroupBox.Controls.Add(Me._twentySixthCheckBox)
        Me._fourthGroupBox.Controls.Add(Me._twentySeventhCheckBox)
        Me._fourthGroupBox.Location = New System.Drawing.Point(446, 372)
        Me._fourthGroupBox.Name = "_fourthGroupBox"
        Me._fourthGroupBox.Size = New System.Drawing.Size(400, 69)
        Me._fourthGroupBox.TabIndex = 131
        Me._fourthGroupBox.Text = "Send Program"
        '
        '_twentyFifthCheckBox
        '
        Me._twentyFifthCheckBox.Location = New System.Drawing.Point(16, 28)
        Me._twentyFifthCheckBox.Name = "_twentyFifthCheckBox"
        Me._twentyFifthCheckBox.Size = New System.Drawing.Size(89, 20)
        Me._twentyFifthCheckBox.TabIndex = 59
        Me._twentyFifthCheckBox.Text = "Milisecond"
        '
        '_twentySixthCheckBox
        '
        Me._twentySixthCheckBox.Location = New System.Drawing.Point(112, 28)
        Me._twentySixthCheckBox.Name = "_twentySixthCheckBox"
        Me._twentySixthCheckBox.Size = New System.Drawing.Size(73, 20)
        Me._twentySixthCheckBox.TabIndex = 58
        Me._twentySixthCheckBox.Text = "Jam"
        '
        '_twentySeventhCheckBox
        '
        Me._twentySeventhCheckBox.Location = New System.Drawing.Point(192, 28)
        Me._twentySeventhCheckBox.Name = "_twentySeventhCheckBox"
        Me._twentySeventhCheckBox.Size = New System.Drawing.Size(89, 20)
        Me._twentySeventhCheckBox.TabIndex = 57
        Me._twentySeventhCheckBox.Text = "Sinyal"
        '
        '_fifthGroupBox
        '
        Me._fifthGroupBox.BackColor = System.Drawing.Color.White
        Me._fifthGroupBox.Controls.Add(Me._twentyEighthCheckBox)
        Me._fifthGroupBox.Controls.Add(Me._twentyNinthCheckBox)
        Me._fifthGroupBox.Controls.Add(Me._thirtiethCheckBox)
        Me._fifthGroupBox.Location = New System.Drawing.Point(446, 296)
        Me._fifthGroupBox.Name = "_fifthGroupBox"
        Me._fifthGroupBox.Size = New System.Drawing.Size(400, 69)
        Me._fifthGroupBox.TabIndex = 130
        Me._fifthGroupBox.Text = "Grafik Long"
        '
        '_twentyEighthCheckBox
        '
        Me._twentyEighthCheckBox.Location = New System.Drawing.Point(16, 28)
        Me._twentyEighthCheckBox.Name = "_twentyEighthCheckBox"
        Me._twentyEighthCheckBox.Size = New System.Drawing.Size(89, 20)
        Me._twentyEighthCheckBox.TabIndex = 55
        Me._twentyEighthCheckBox.Text = "Hari"
        '
        '_twentyNinthCheckBox
        '
        Me._twentyNinthCheckBox.Location = New System.Drawing.Point(112, 28)
        Me._twentyNinthCheckBox.Name = "_twentyNinthCheckBox"
        Me._twentyNinthCheckBox.Size = New System.Drawing.Size(73, 20)
        Me._twentyNinthCheckBox.TabIndex = 54
        Me._twentyNinthCheckBox.Text = "Bulan"
        '
        '_thirtiethCheckBox
        '
        Me._thirtiethCheckBox.Location = New System.Drawing.Point(192, 28)
        Me._thirtiethCheckBox.Name = "_thirtiethCheckBox"
        Me._thirtiethCheckBox.Size = New System.Drawing.Size(89, 20)
        Me._thirtiethCheckBox.TabIndex = 53
        Me._thirtiethCheckBox.Text = "Minggu"
        '
        '_sixthGroupBox
        '
        Me._sixthGroupBox.BackColor = System.Drawing.Color.White
        Me._sixthGroupBox.Controls.Add(Me._firstTextBox)
        Me._sixthGroupBox.Controls.Add(Me._secondTextBox)
        Me._sixthGroupBox.Controls.Add(Me._thirdTextBox)
        Me._sixthGroupBox.Controls.Add(Me._fourthTextBox)
        Me._sixthGroupBox.Controls.Add(Me._fifthTextBox)
        Me._sixthGroupBox.Controls.Add(Me._firstLabel)
        Me._sixthGroupBox.Controls.Add(Me._secondLabel)
        Me._sixthGroupBox.Controls.Add(Me._thirdLabel)
        Me._sixthGroupBox.Controls.Add(Me._fourthLabel)
        Me._sixthGroupBox.Controls.Add(Me._fifthLabel)
        Me._sixthGroupBox.Location = New System.Drawing.Point(852, 260)
        Me._sixthGroupBox.Name = "_sixthGroupBox"
        Me._sixthGroupBox.Size = New System.Drawing.Size(330, 225)
        Me._sixthGroupBox.TabIndex = 136
        Me._sixthGroupBox.Text = "INPUT ALARM"
        '
        '_firstTextBox
        '
        Me._firstTextBox.Location = New System.Drawing.Point(88, 43)
        Me._firstTextBox.Name = "_firstTextBox"
        Me._firstTextBox.Size = New System.Drawing.Size(209, 16)
        Me._firstTextBox.TabIndex = 10
        '
        '_secondTextBox
        '
        Me._secondTextBox.Location = New System.Drawing.Point(88, 76)
        Me._secondTextBox.Name = "_secondTextBox"
        Me._secondTextBox.Size = New System.Drawing.Size(209, 16)
        Me._secondTextBox.TabIndex = 9
        '
        '_thirdTextBox
        '
        Me._thirdTextBox.Location = New System.Drawing.Point(88, 109)
        Me._thirdTextBox.Name = "_thirdTextBox"
        Me._thirdTextBox.Size = New System.Drawing.Size(209, 16)
        Me._thirdTextBox.TabIndex = 8
        '
        '_fourthTextBox
        '
        Me._fourthTextBox.Location = New System.Drawing.Point(88, 142)
        Me._fourthTextBox.Name = "_fourthTextBox"
        Me._fourthTextBox.Size = New System.Drawing.Size(209, 16)
        Me._fourthTextBox.TabIndex = 7
        '
        '_fifthTextBox
        '
        Me._fifthTextBox.Location = New System.Drawing.Point(88, 175)
        Me._fifthTextBox.Name = "_fifthTextBox"
        Me._fifthTextBox.Size = New System.Drawing.Size(209, 16)
        Me._fifthTextBox.TabIndex = 6
        '
        '_firstLabel
        '
        Me._firstLabel.Location = New System.Drawing.Point(17, 177)
        Me._firstLabel.Name = "_firstLabel"
        Me._firstLabel.Size = New System.Drawing.Size(41, 23)
        Me._firstLabel.TabIndex = 15
        Me._firstLabel.Text = "TOP"
        '
        '_secondLabel
        '
        Me._secondLabel.Location = New System.Drawing.Point(16, 78)
        Me._secondLabel.Name = "_secondLabel"
        Me._secondLabel.Size = New System.Drawing.Size(57, 23)
        Me._secondLabel.TabIndex = 14
        Me._secondLabel.Text = "ALARM2"
        '
        '_thirdLabel
        '
        Me._thirdLabel.Location = New System.Drawing.Point(16, 45)
        Me._thirdLabel.Name = "_thirdLabel"
        Me._thirdLabel.Size = New System.Drawing.Size(65, 23)
        Me._thirdLabel.TabIndex = 13
        Me._thirdLabel.Text = "BOTTOM"
        '
        '_fourthLabel
        '
        Me._fourthLabel.Location = New System.Drawing.Point(16, 144)
        Me._fourthLabel.Name = "_fourthLabel"
        Me._fourthLabel.Size = New System.Drawing.Size(65, 23)
        Me._fourthLabel.TabIndex = 12
        Me._fourthLabel.Text = "ALARM1"
        '
        '_fifthLabel
        '
        Me._fifthLabel.Location = New System.Drawing.Point(17, 111)
        Me._fifthLabel.Name = "_fifthLabel"
        Me._fifthLabel.Size = New System.Drawing.Size(57, 23)
        Me._fifthLabel.TabIndex = 11
        Me._fifthLabel.Text = StringTable.GetString(-1176785819)
        '
        '_seventhGroupBox
        '
        Me._seventhGroupBox.BackColor = System.Drawing.Color.White
        Me._seventhGroupBox.Controls.Add(Me._firstComboBox)
        Me._seventhGroupBox.Controls.Add(Me._secondComboBox)
        Me._seventhGroupBox.Controls.Add(Me._thirdComboBox)
        Me._seventhGroupBox.Controls.Add(Me._fourthComboBox)
        Me._seventhGroupBox.Controls.Add(Me._fifthComboBox)
        Me._seventhGroupBox.Controls.Add(Me._fourthButton)
        Me._seventhGroupBox.Controls.Add(Me._fifthButton)
        Me._seventhGroupBox.Location = New System.Drawing.Point(852, 40)
        Me._seventhGroupBox.Name = "_seventhGroupBox"
        Me._seventhGroupBox.Size = New System.Drawing.Size(330, 214)
        Me._seventhGroupBox.TabIndex = 135
        Me._seventhGroupBox.Text = "NAMA LOKASI OUTPUT"
        '
        '_firstComboBox
        '
        Me._firstComboBox.Location = New System.Drawing.Point(88, 164)
        Me._firstComboBox.Name = "_firstComboBox"
        Me._firstComboBox.Size = New System.Drawing.Size(137, 23)
        Me._firstComboBox.TabIndex = 25
        '
        '_secondComboBox
        '
        Me._secondComboBox.Location = New System.Drawing.Point(88, 65)
        Me._secondComboBox.Name = "_secondComboBox"
        Me._secondComboBox.Size = New System.Drawing.Size(137, 23)
        Me._secondComboBox.TabIndex = 24
        '
        '_thirdComboBox
        '
        Me._thirdComboBox.Location = New System.Drawing.Point(88, 131)
        Me._thirdComboBox.Name = "_thirdComboBox"
        Me._thirdComboBox.Size = New System.Drawing.Size(137, 23)
        Me._thirdComboBox.TabIndex = 23
        '
        '_fourthComboBox
        '
        Me._fourthComboBox.Location = New System.Drawing.Point(88, 32)
        Me._fourthComboBox.Name = "_fourthComboBox"
        Me._fourthComboBox.Size = New System.Drawing.Size(137, 23)
        Me._fourthComboBox.TabIndex = 22
        '
        '_fifthComboBox
        '
        Me._fifthComboBox.Location = New System.Drawing.Point(88, 98)
        Me._fifthComboBox.Name = "_fifthComboBox"
        Me._fifthComboBox.Size = New System.Drawing.Size(137, 23)
        Me._fifthComboBox.TabIndex = 21
        Me._fifthComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        '_fourthButton
        '
        Me._fourthButton.Location = New System.Drawing.Point(243, 27)
        Me._fourthButton.Name = "_fourthButton"
        Me._fourthButton.Size = New System.Drawing.Size(80, 29)
        Me._fourthButton.TabIndex = 20
        Me._fourthButton.Text = "EDIT"
        '
        '_fifthButton
        '
        Me._fifthButton.Location = New System.Drawing.Point(243, 61)
        Me._fifthButton.Name = "_fifthButton"
        Me._fifthButton.Size = New System.Drawing.Size(80, 29)
        Me._fifthButton.TabIndex = 19
        Me._fifthButton.Text = "EDIT"
        '
        'MainForm8
        '
        Me.ClientSize = New System.Drawing.Size(1234, 661)
        Me.Controls.Add(Me._contentPanel)
        Me.Controls.Add(Me._firstGroupBox)
        Me.Controls.Add(Me._secondGroupBox)
        Me.Controls.Add(Me._thirdGroupBox)
        Me.Controls.Add(Me._fourthGroupBox)
        Me.Controls.Add(Me._fifthGroupBox)
        Me.Controls.Add(Me._sixthGroupBox)
        Me.Controls.Add(Me._seventhGroupBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "MainForm8"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MainForm8"
        Me._contentPanel.ResumeLayout(False)
        Me._firstGroupBox.ResumeLayout(False)
        Me._secondGroupBox.ResumeLayout(False)
        Me._thirdGroupBox.ResumeLayout(False)
        Me._fourthGroupBox.ResumeLayout(False)
        Me._fifthGroupBox.ResumeLayout(False)
        Me._sixthGroupBox.ResumeLayout(False)
        Me._seventhGroupBox.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
