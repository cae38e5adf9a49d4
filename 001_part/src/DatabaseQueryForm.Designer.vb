Partial Friend NotInheritable Class DatabaseQueryForm
    Inherits System.Windows.Forms.Form

    ''' <summary>The sixth combo box, which CopyFifthText copies from; it stands in Section11.</summary>
    Friend WithEvents Section11ComboBox As System.Windows.Forms.ComboBox

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Me.ToolTipHelper = New System.Windows.Forms.ToolTip(Me._components)
        Me.MainTextBox = New System.Windows.Forms.TextBox
        Me.MainLabel = New System.Windows.Forms.Label
        Me.SecondLabel = New System.Windows.Forms.Label
        Me.ThirdLabel = New System.Windows.Forms.Label
        Me.FourthLabel = New System.Windows.Forms.Label
        Me.ContentPanel = New System.Windows.Forms.Panel
        Me.FirstButton = New System.Windows.Forms.Button
        Me.SecondButton = New System.Windows.Forms.Button
        Me.ThirdButton = New System.Windows.Forms.Button
        Me.FirstCheckBox = New System.Windows.Forms.CheckBox
        Me.Section1 = New System.Windows.Forms.GroupBox
        Me.Section1Option1 = New System.Windows.Forms.CheckBox
        Me.Section1Option2 = New System.Windows.Forms.CheckBox
        Me.Section1Option3 = New System.Windows.Forms.CheckBox
        Me.Section1Option4 = New System.Windows.Forms.CheckBox
        Me.Section1Option5 = New System.Windows.Forms.CheckBox
        Me.Section1Option6 = New System.Windows.Forms.CheckBox
        Me.Section1Option7 = New System.Windows.Forms.CheckBox
        Me.Section2 = New System.Windows.Forms.GroupBox
        Me.Section2Option1 = New System.Windows.Forms.CheckBox
        Me.Section2Option2 = New System.Windows.Forms.CheckBox
        Me.Section2Option3 = New System.Windows.Forms.CheckBox
        Me.Section2Option4 = New System.Windows.Forms.CheckBox
        Me.Section2Option5 = New System.Windows.Forms.CheckBox
        Me.Section2Option6 = New System.Windows.Forms.CheckBox
        Me.Section2Option7 = New System.Windows.Forms.CheckBox
        Me.Section2Option8 = New System.Windows.Forms.CheckBox
        Me.Section2Option9 = New System.Windows.Forms.CheckBox
        Me.Section2Option10 = New System.Windows.Forms.CheckBox
        Me.Section2Option11 = New System.Windows.Forms.CheckBox
        Me.Section2Option12 = New System.Windows.Forms.CheckBox
        Me.Section3 = New System.Windows.Forms.GroupBox
        Me.Section3Option1 = New System.Windows.Forms.CheckBox
        Me.Section3Option2 = New System.Windows.Forms.CheckBox
        Me.Section3Option3 = New System.Windows.Forms.CheckBox
        Me.Section3Option4 = New System.Windows.Forms.CheckBox
        Me.Section4 = New System.Windows.Forms.GroupBox
        Me.Section4Option1 = New System.Windows.Forms.CheckBox
        Me.Section4Option2 = New System.Windows.Forms.CheckBox
        Me.Section4Option3 = New System.Windows.Forms.CheckBox
        Me.Section5 = New System.Windows.Forms.GroupBox
        Me.Section5Option1 = New System.Windows.Forms.CheckBox
        Me.Section5Option2 = New System.Windows.Forms.CheckBox
        Me.Section5Option3 = New System.Windows.Forms.CheckBox
        Me.Section6 = New System.Windows.Forms.GroupBox
        Me.Section6TextBox1 = New System.Windows.Forms.TextBox
        Me.Section6TextBox2 = New System.Windows.Forms.TextBox
        Me.Section6TextBox3 = New System.Windows.Forms.TextBox
        Me.Section6TextBox4 = New System.Windows.Forms.TextBox
        Me.Section6TextBox5 = New System.Windows.Forms.TextBox
        Me.Section6Label1 = New System.Windows.Forms.Label
        Me.Section6Label2 = New System.Windows.Forms.Label
        Me.Section6Label3 = New System.Windows.Forms.Label
        Me.Section6Label4 = New System.Windows.Forms.Label
        Me.Section6Label5 = New System.Windows.Forms.Label
        Me.Section7 = New System.Windows.Forms.GroupBox
        Me.Section7ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Section7ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Section7ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Section7ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Section7ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Section7Button1 = New System.Windows.Forms.Button
        Me.Section7Button2 = New System.Windows.Forms.Button
        Me.Section7Button3 = New System.Windows.Forms.Button
        Me.Section7Button4 = New System.Windows.Forms.Button
        Me.Section7Label1 = New System.Windows.Forms.Label
        Me.Section7Label2 = New System.Windows.Forms.Label
        Me.Section7Label3 = New System.Windows.Forms.Label
        Me.Section7Label4 = New System.Windows.Forms.Label
        Me.Section7Label5 = New System.Windows.Forms.Label
        Me.Section8 = New System.Windows.Forms.GroupBox
        Me.Section8Option1 = New System.Windows.Forms.CheckBox
        Me.Section8Option2 = New System.Windows.Forms.CheckBox
        Me.Section9 = New System.Windows.Forms.GroupBox
        Me.Section9RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Section9RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Section10 = New System.Windows.Forms.GroupBox
        Me.Section10TextBox1 = New System.Windows.Forms.TextBox
        Me.Section10TextBox2 = New System.Windows.Forms.TextBox
        Me.Section10TextBox3 = New System.Windows.Forms.TextBox
        Me.Section10Label1 = New System.Windows.Forms.Label
        Me.Section10Label2 = New System.Windows.Forms.Label
        Me.Section10Label3 = New System.Windows.Forms.Label
        Me.Section11 = New System.Windows.Forms.GroupBox
        Me.Section11TextBox = New System.Windows.Forms.TextBox
        Me.Section11Label = New System.Windows.Forms.Label
        Me.Section11ComboBox = New System.Windows.Forms.ComboBox
        Me.ContentPanel.SuspendLayout()
        Me.Section1.SuspendLayout()
        Me.Section2.SuspendLayout()
        Me.Section3.SuspendLayout()
        Me.Section4.SuspendLayout()
        Me.Section5.SuspendLayout()
        Me.Section6.SuspendLayout()
        Me.Section7.SuspendLayout()
        Me.Section8.SuspendLayout()
        Me.Section9.SuspendLayout()
        Me.Section10.SuspendLayout()
        Me.Section11.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainTextBox
        '
        Me.MainTextBox.Location = New System.Drawing.Point(1070, 12)
        Me.MainTextBox.Name = "MainTextBox"
        Me.MainTextBox.Size = New System.Drawing.Size(17, 20)
        Me.MainTextBox.TabIndex = 0
        Me.MainTextBox.Visible = False
        '
        'MainLabel
        '
        Me.MainLabel.Location = New System.Drawing.Point(1102, 12)
        Me.MainLabel.Name = "MainLabel"
        Me.MainLabel.Size = New System.Drawing.Size(17, 17)
        Me.MainLabel.TabIndex = 4
        Me.MainLabel.Visible = False
        '
        'SecondLabel
        '
        Me.SecondLabel.Location = New System.Drawing.Point(1214, 12)
        Me.SecondLabel.Name = "SecondLabel"
        Me.SecondLabel.Size = New System.Drawing.Size(17, 17)
        Me.SecondLabel.TabIndex = 3
        Me.SecondLabel.Visible = False
        '
        'ThirdLabel
        '
        Me.ThirdLabel.Location = New System.Drawing.Point(1142, 12)
        Me.ThirdLabel.Name = "ThirdLabel"
        Me.ThirdLabel.Size = New System.Drawing.Size(17, 17)
        Me.ThirdLabel.TabIndex = 2
        Me.ThirdLabel.Visible = False
        '
        'FourthLabel
        '
        Me.FourthLabel.Location = New System.Drawing.Point(1182, 12)
        Me.FourthLabel.Name = "FourthLabel"
        Me.FourthLabel.Size = New System.Drawing.Size(17, 17)
        Me.FourthLabel.TabIndex = 1
        Me.FourthLabel.Visible = False
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.ContentPanel.Controls.Add(Me.FirstButton)
        Me.ContentPanel.Controls.Add(Me.SecondButton)
        Me.ContentPanel.Controls.Add(Me.ThirdButton)
        Me.ContentPanel.Controls.Add(Me.FirstCheckBox)
        Me.ContentPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ContentPanel.Location = New System.Drawing.Point(0, 592)
        Me.ContentPanel.Name = "ContentPanel"
        Me.ContentPanel.Size = New System.Drawing.Size(1234, 69)
        Me.ContentPanel.TabIndex = 92
        '
        'FirstButton
        '
        Me.FirstButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.FirstButton.Location = New System.Drawing.Point(322, 10)
        Me.FirstButton.Name = "FirstButton"
        Me.FirstButton.Size = New System.Drawing.Size(150, 46)
        Me.FirstButton.TabIndex = 123
        Me.FirstButton.Text = "BATAL"
        '
        'SecondButton
        '
        Me.SecondButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.SecondButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.SecondButton.Location = New System.Drawing.Point(10, 10)
        Me.SecondButton.Name = "SecondButton"
        Me.SecondButton.Size = New System.Drawing.Size(150, 46)
        Me.SecondButton.TabIndex = 68
        Me.SecondButton.Text = "SETUP"
        '
        'ThirdButton
        '
        Me.ThirdButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.ThirdButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ThirdButton.Location = New System.Drawing.Point(166, 10)
        Me.ThirdButton.Name = "ThirdButton"
        Me.ThirdButton.Size = New System.Drawing.Size(150, 46)
        Me.ThirdButton.TabIndex = 67
        Me.ThirdButton.Text = "SIMPAN"
        '
        'FirstCheckBox
        '
        Me.FirstCheckBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.FirstCheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.FirstCheckBox.Location = New System.Drawing.Point(716, 25)
        Me.FirstCheckBox.Name = "FirstCheckBox"
        Me.FirstCheckBox.Size = New System.Drawing.Size(145, 29)
        Me.FirstCheckBox.TabIndex = 65
        Me.FirstCheckBox.Text = "Program Komunikasi"
        '
        'Section1
        '
        Me.Section1.BackColor = System.Drawing.Color.White
        Me.Section1.Controls.Add(Me.Section1Option1)
        Me.Section1.Controls.Add(Me.Section1Option2)
        Me.Section1.Controls.Add(Me.Section1Option3)
        Me.Section1.Controls.Add(Me.Section1Option4)
        Me.Section1.Controls.Add(Me.Section1Option5)
        Me.Section1.Controls.Add(Me.Section1Option6)
        Me.Section1.Controls.Add(Me.Section1Option7)
        Me.Section1.Location = New System.Drawing.Point(446, 186)
        Me.Section1.Name = "Section1"
        Me.Section1.Size = New System.Drawing.Size(400, 104)
        Me.Section1.TabIndex = 134
        Me.Section1.Text = "Grafik Short"
        '
        'Section1Option1
        '
        Me.Section1Option1.Location = New System.Drawing.Point(16, 32)
        Me.Section1Option1.Name = "Section1Option1"
        Me.Section1Option1.Size = New System.Drawing.Size(90, 27)
        Me.Section1Option1.TabIndex = 51
        Me.Section1Option1.Text = "IC SUM"
        '
        'Section1Option2
        '
        Me.Section1Option2.Location = New System.Drawing.Point(208, 30)
        Me.Section1Option2.Name = "Section1Option2"
        Me.Section1Option2.Size = New System.Drawing.Size(89, 23)
        Me.Section1Option2.TabIndex = 50
        Me.Section1Option2.Text = "PREC"
        '
        'Section1Option3
        '
        Me.Section1Option3.Location = New System.Drawing.Point(112, 32)
        Me.Section1Option3.Name = "Section1Option3"
        Me.Section1Option3.Size = New System.Drawing.Size(73, 23)
        Me.Section1Option3.TabIndex = 49
        Me.Section1Option3.Text = "TEMPERATUR"
        '
        'Section1Option4
        '
        Me.Section1Option4.Location = New System.Drawing.Point(16, 63)
        Me.Section1Option4.Name = "Section1Option4"
        Me.Section1Option4.Size = New System.Drawing.Size(89, 23)
        Me.Section1Option4.TabIndex = 48
        Me.Section1Option4.Text = "MOISTURE"
        '
        'Section1Option5
        '
        Me.Section1Option5.Location = New System.Drawing.Point(304, 29)
        Me.Section1Option5.Name = "Section1Option5"
        Me.Section1Option5.Size = New System.Drawing.Size(73, 23)
        Me.Section1Option5.TabIndex = 47
        Me.Section1Option5.Text = "KETERANGAN"
        '
        'Section1Option6
        '
        Me.Section1Option6.Location = New System.Drawing.Point(208, 63)
        Me.Section1Option6.Name = "Section1Option6"
        Me.Section1Option6.Size = New System.Drawing.Size(65, 23)
        Me.Section1Option6.TabIndex = 46
        Me.Section1Option6.Text = "IC NI"
        '
        'Section1Option7
        '
        Me.Section1Option7.Location = New System.Drawing.Point(112, 63)
        Me.Section1Option7.Name = "Section1Option7"
        Me.Section1Option7.Size = New System.Drawing.Size(81, 23)
        Me.Section1Option7.TabIndex = 45
        Me.Section1Option7.Text = "Hari"
        '
        'Section2
        '
        Me.Section2.BackColor = System.Drawing.Color.White
        Me.Section2.Controls.Add(Me.Section2Option1)
        Me.Section2.Controls.Add(Me.Section2Option2)
        Me.Section2.Controls.Add(Me.Section2Option3)
        Me.Section2.Controls.Add(Me.Section2Option4)
        Me.Section2.Controls.Add(Me.Section2Option5)
        Me.Section2.Controls.Add(Me.Section2Option6)
        Me.Section2.Controls.Add(Me.Section2Option7)
        Me.Section2.Controls.Add(Me.Section2Option8)
        Me.Section2.Controls.Add(Me.Section2Option9)
        Me.Section2.Controls.Add(Me.Section2Option10)
        Me.Section2.Controls.Add(Me.Section2Option11)
        Me.Section2.Controls.Add(Me.Section2Option12)
        Me.Section2.Location = New System.Drawing.Point(446, 40)
        Me.Section2.Name = "Section2"
        Me.Section2.Size = New System.Drawing.Size(400, 138)
        Me.Section2.TabIndex = 133
        Me.Section2.Text = "CHECKBOX LOKASI"
        '
        'Section2Option1
        '
        Me.Section2Option1.Location = New System.Drawing.Point(304, 32)
        Me.Section2Option1.Name = "Section2Option1"
        Me.Section2Option1.Size = New System.Drawing.Size(90, 27)
        Me.Section2Option1.TabIndex = 35
        Me.Section2Option1.Text = "JENIS LIMBAH"
        '
        'Section2Option2
        '
        Me.Section2Option2.Location = New System.Drawing.Point(16, 63)
        Me.Section2Option2.Name = "Section2Option2"
        Me.Section2Option2.Size = New System.Drawing.Size(90, 27)
        Me.Section2Option2.TabIndex = 43
        Me.Section2Option2.Text = "BUKA TUTUP"
        '
        'Section2Option3
        '
        Me.Section2Option3.Location = New System.Drawing.Point(112, 96)
        Me.Section2Option3.Name = "Section2Option3"
        Me.Section2Option3.Size = New System.Drawing.Size(90, 27)
        Me.Section2Option3.TabIndex = 42
        Me.Section2Option3.Text = "MISTING"
        '
        'Section2Option4
        '
        Me.Section2Option4.Location = New System.Drawing.Point(112, 63)
        Me.Section2Option4.Name = "Section2Option4"
        Me.Section2Option4.Size = New System.Drawing.Size(90, 27)
        Me.Section2Option4.TabIndex = 41
        Me.Section2Option4.Text = "SUARA"
        '
        'Section2Option5
        '
        Me.Section2Option5.Location = New System.Drawing.Point(112, 32)
        Me.Section2Option5.Name = "Section2Option5"
        Me.Section2Option5.Size = New System.Drawing.Size(90, 27)
        Me.Section2Option5.TabIndex = 40
        Me.Section2Option5.Text = "LAMPU"
        '
        'Section2Option6
        '
        Me.Section2Option6.Location = New System.Drawing.Point(208, 96)
        Me.Section2Option6.Name = "Section2Option6"
        Me.Section2Option6.Size = New System.Drawing.Size(90, 27)
        Me.Section2Option6.TabIndex = 39
        Me.Section2Option6.Text = "JENIS KIPAS"
        '
        'Section2Option7
        '
        Me.Section2Option7.Location = New System.Drawing.Point(16, 96)
        Me.Section2Option7.Name = "Section2Option7"
        Me.Section2Option7.Size = New System.Drawing.Size(90, 27)
        Me.Section2Option7.TabIndex = 38
        Me.Section2Option7.Text = "PEMANAS"
        '
        'Section2Option8
        '
        Me.Section2Option8.Location = New System.Drawing.Point(208, 32)
        Me.Section2Option8.Name = "Section2Option8"
        Me.Section2Option8.Size = New System.Drawing.Size(90, 27)
        Me.Section2Option8.TabIndex = 37
        Me.Section2Option8.Text = "CURTAIN"
        '
        'Section2Option9
        '
        Me.Section2Option9.Location = New System.Drawing.Point(208, 63)
        Me.Section2Option9.Name = "Section2Option9"
        Me.Section2Option9.Size = New System.Drawing.Size(90, 27)
        Me.Section2Option9.TabIndex = 36
        Me.Section2Option9.Text = StringTable.GetString(-1176794085)
        '
        'Section2Option10
        '
        Me.Section2Option10.Location = New System.Drawing.Point(16, 32)
        Me.Section2Option10.Name = "Section2Option10"
        Me.Section2Option10.Size = New System.Drawing.Size(90, 27)
        Me.Section2Option10.TabIndex = 34
        Me.Section2Option10.Text = "LAMPU"
        '
        'Section2Option11
        '
        Me.Section2Option11.Location = New System.Drawing.Point(304, 63)
        Me.Section2Option11.Name = "Section2Option11"
        Me.Section2Option11.Size = New System.Drawing.Size(90, 27)
        Me.Section2Option11.TabIndex = 33
        Me.Section2Option11.Text = StringTable.GetString(-1176793646)
        '
        'Section2Option12
        '
        Me.Section2Option12.Location = New System.Drawing.Point(304, 96)
        Me.Section2Option12.Name = "Section2Option12"
        Me.Section2Option12.Size = New System.Drawing.Size(90, 27)
        Me.Section2Option12.TabIndex = 32
        Me.Section2Option12.Text = "LIMBAH"
        '
        'Section3
        '
        Me.Section3.BackColor = System.Drawing.Color.White
        Me.Section3.Controls.Add(Me.Section3Option1)
        Me.Section3.Controls.Add(Me.Section3Option2)
        Me.Section3.Controls.Add(Me.Section3Option3)
        Me.Section3.Controls.Add(Me.Section3Option4)
        Me.Section3.Location = New System.Drawing.Point(446, 447)
        Me.Section3.Name = "Section3"
        Me.Section3.Size = New System.Drawing.Size(400, 69)
        Me.Section3.TabIndex = 132
        Me.Section3.Text = "Grafik Update"
        '
        'Section3Option1
        '
        Me.Section3Option1.Location = New System.Drawing.Point(16, 28)
        Me.Section3Option1.Name = "Section3Option1"
        Me.Section3Option1.Size = New System.Drawing.Size(97, 20)
        Me.Section3Option1.TabIndex = 70
        Me.Section3Option1.Text = "Minimum"
        '
        'Section3Option2
        '
        Me.Section3Option2.Location = New System.Drawing.Point(116, 28)
        Me.Section3Option2.Name = "Section3Option2"
        Me.Section3Option2.Size = New System.Drawing.Size(89, 20)
        Me.Section3Option2.TabIndex = 69
        Me.Section3Option2.Text = "Maximum"
        '
        'Section3Option3
        '
        Me.Section3Option3.Location = New System.Drawing.Point(208, 28)
        Me.Section3Option3.Name = "Section3Option3"
        Me.Section3Option3.Size = New System.Drawing.Size(89, 20)
        Me.Section3Option3.TabIndex = 68
        Me.Section3Option3.Text = "Rata-Rata"
        '
        'Section3Option4
        '
        Me.Section3Option4.Location = New System.Drawing.Point(299, 28)
        Me.Section3Option4.Name = "Section3Option4"
        Me.Section3Option4.Size = New System.Drawing.Size(97, 20)
        Me.Section3Option4.TabIndex = 67
        Me.Section3Option4.Text = "Luwet"
        Me.Section3Option4.Visible = False
        '
        'Section4
        '
        Me.Section4.BackColor = System.Drawing.Color.White
        Me.Section4.Controls.Add(Me.Section4Option1)
        Me.Section4.Controls.Add(Me.Section4Option2)
        Me.Section4.Controls.Add(Me.Section4Option3)
        Me.Section4.Location = New System.Drawing.Point(446, 372)
        Me.Section4.Name = "Section4"
        Me.Section4.Size = New System.Drawing.Size(400, 69)
        Me.Section4.TabIndex = 131
        Me.Section4.Text = "Send Program"
        '
        'Section4Option1
        '
        Me.Section4Option1.Location = New System.Drawing.Point(16, 28)
        Me.Section4Option1.Name = "Section4Option1"
        Me.Section4Option1.Size = New System.Drawing.Size(89, 20)
        Me.Section4Option1.TabIndex = 59
        Me.Section4Option1.Text = "Milisecond"
        '
        'Section4Option2
        '
        Me.Section4Option2.Location = New System.Drawing.Point(112, 28)
        Me.Section4Option2.Name = "Section4Option2"
        Me.Section4Option2.Size = New System.Drawing.Size(73, 20)
        Me.Section4Option2.TabIndex = 58
        Me.Section4Option2.Text = "Jam"
        '
        'Section4Option3
        '
        Me.Section4Option3.Location = New System.Drawing.Point(192, 28)
        Me.Section4Option3.Name = "Section4Option3"
        Me.Section4Option3.Size = New System.Drawing.Size(89, 20)
        Me.Section4Option3.TabIndex = 57
        Me.Section4Option3.Text = "Sinyal"
        '
        'Section5
        '
        Me.Section5.BackColor = System.Drawing.Color.White
        Me.Section5.Controls.Add(Me.Section5Option1)
        Me.Section5.Controls.Add(Me.Section5Option2)
        Me.Section5.Controls.Add(Me.Section5Option3)
        Me.Section5.Location = New System.Drawing.Point(446, 296)
        Me.Section5.Name = "Section5"
        Me.Section5.Size = New System.Drawing.Size(400, 69)
        Me.Section5.TabIndex = 130
        Me.Section5.Text = "Grafik Long"
        '
        'Section5Option1
        '
        Me.Section5Option1.Location = New System.Drawing.Point(16, 28)
        Me.Section5Option1.Name = "Section5Option1"
        Me.Section5Option1.Size = New System.Drawing.Size(89, 20)
        Me.Section5Option1.TabIndex = 55
        Me.Section5Option1.Text = "Hari"
        '
        'Section5Option2
        '
        Me.Section5Option2.Location = New System.Drawing.Point(112, 28)
        Me.Section5Option2.Name = "Section5Option2"
        Me.Section5Option2.Size = New System.Drawing.Size(73, 20)
        Me.Section5Option2.TabIndex = 54
        Me.Section5Option2.Text = "Bulan"
        '
        'Section5Option3
        '
        Me.Section5Option3.Location = New System.Drawing.Point(192, 28)
        Me.Section5Option3.Name = "Section5Option3"
        Me.Section5Option3.Size = New System.Drawing.Size(89, 20)
        Me.Section5Option3.TabIndex = 53
        Me.Section5Option3.Text = "Minggu"
        '
        'Section6
        '
        Me.Section6.BackColor = System.Drawing.Color.White
        Me.Section6.Controls.Add(Me.Section6TextBox1)
        Me.Section6.Controls.Add(Me.Section6TextBox2)
        Me.Section6.Controls.Add(Me.Section6TextBox3)
        Me.Section6.Controls.Add(Me.Section6TextBox4)
        Me.Section6.Controls.Add(Me.Section6TextBox5)
        Me.Section6.Controls.Add(Me.Section6Label1)
        Me.Section6.Controls.Add(Me.Section6Label2)
        Me.Section6.Controls.Add(Me.Section6Label3)
        Me.Section6.Controls.Add(Me.Section6Label4)
        Me.Section6.Controls.Add(Me.Section6Label5)
        Me.Section6.Location = New System.Drawing.Point(852, 260)
        Me.Section6.Name = "Section6"
        Me.Section6.Size = New System.Drawing.Size(330, 225)
        Me.Section6.TabIndex = 136
        Me.Section6.Text = "INPUT ALARM"
        '
        'Section6TextBox1
        '
        Me.Section6TextBox1.Location = New System.Drawing.Point(88, 43)
        Me.Section6TextBox1.Name = "Section6TextBox1"
        Me.Section6TextBox1.Size = New System.Drawing.Size(209, 16)
        Me.Section6TextBox1.TabIndex = 10
        '
        'Section6TextBox2
        '
        Me.Section6TextBox2.Location = New System.Drawing.Point(88, 76)
        Me.Section6TextBox2.Name = "Section6TextBox2"
        Me.Section6TextBox2.Size = New System.Drawing.Size(209, 16)
        Me.Section6TextBox2.TabIndex = 9
        '
        'Section6TextBox3
        '
        Me.Section6TextBox3.Location = New System.Drawing.Point(88, 109)
        Me.Section6TextBox3.Name = "Section6TextBox3"
        Me.Section6TextBox3.Size = New System.Drawing.Size(209, 16)
        Me.Section6TextBox3.TabIndex = 8
        '
        'Section6TextBox4
        '
        Me.Section6TextBox4.Location = New System.Drawing.Point(88, 142)
        Me.Section6TextBox4.Name = "Section6TextBox4"
        Me.Section6TextBox4.Size = New System.Drawing.Size(209, 16)
        Me.Section6TextBox4.TabIndex = 7
        '
        'Section6TextBox5
        '
        Me.Section6TextBox5.Location = New System.Drawing.Point(88, 175)
        Me.Section6TextBox5.Name = "Section6TextBox5"
        Me.Section6TextBox5.Size = New System.Drawing.Size(209, 16)
        Me.Section6TextBox5.TabIndex = 6
        '
        'Section6Label1
        '
        Me.Section6Label1.Location = New System.Drawing.Point(17, 177)
        Me.Section6Label1.Name = "Section6Label1"
        Me.Section6Label1.Size = New System.Drawing.Size(41, 23)
        Me.Section6Label1.TabIndex = 15
        Me.Section6Label1.Text = "TOP"
        '
        'Section6Label2
        '
        Me.Section6Label2.Location = New System.Drawing.Point(16, 78)
        Me.Section6Label2.Name = "Section6Label2"
        Me.Section6Label2.Size = New System.Drawing.Size(57, 23)
        Me.Section6Label2.TabIndex = 14
        Me.Section6Label2.Text = "ALARM2"
        '
        'Section6Label3
        '
        Me.Section6Label3.Location = New System.Drawing.Point(16, 45)
        Me.Section6Label3.Name = "Section6Label3"
        Me.Section6Label3.Size = New System.Drawing.Size(65, 23)
        Me.Section6Label3.TabIndex = 13
        Me.Section6Label3.Text = "BOTTOM"
        '
        'Section6Label4
        '
        Me.Section6Label4.Location = New System.Drawing.Point(16, 144)
        Me.Section6Label4.Name = "Section6Label4"
        Me.Section6Label4.Size = New System.Drawing.Size(65, 23)
        Me.Section6Label4.TabIndex = 12
        Me.Section6Label4.Text = "ALARM1"
        '
        'Section6Label5
        '
        Me.Section6Label5.Location = New System.Drawing.Point(17, 111)
        Me.Section6Label5.Name = "Section6Label5"
        Me.Section6Label5.Size = New System.Drawing.Size(57, 23)
        Me.Section6Label5.TabIndex = 11
        Me.Section6Label5.Text = StringTable.GetString(-1176785819)
        '
        'Section7
        '
        Me.Section7.BackColor = System.Drawing.Color.White
        Me.Section7.Controls.Add(Me.Section7ComboBox1)
        Me.Section7.Controls.Add(Me.Section7ComboBox2)
        Me.Section7.Controls.Add(Me.Section7ComboBox3)
        Me.Section7.Controls.Add(Me.Section7ComboBox4)
        Me.Section7.Controls.Add(Me.Section7ComboBox5)
        Me.Section7.Controls.Add(Me.Section7Button1)
        Me.Section7.Controls.Add(Me.Section7Button2)
        Me.Section7.Controls.Add(Me.Section7Button3)
        Me.Section7.Controls.Add(Me.Section7Button4)
        Me.Section7.Controls.Add(Me.Section7Label1)
        Me.Section7.Controls.Add(Me.Section7Label2)
        Me.Section7.Controls.Add(Me.Section7Label3)
        Me.Section7.Controls.Add(Me.Section7Label4)
        Me.Section7.Controls.Add(Me.Section7Label5)
        Me.Section7.Location = New System.Drawing.Point(852, 40)
        Me.Section7.Name = "Section7"
        Me.Section7.Size = New System.Drawing.Size(330, 214)
        Me.Section7.TabIndex = 135
        Me.Section7.Text = "NAMA LOKASI OUTPUT"
        '
        'Section7ComboBox1
        '
        Me.Section7ComboBox1.Location = New System.Drawing.Point(88, 164)
        Me.Section7ComboBox1.Name = "Section7ComboBox1"
        Me.Section7ComboBox1.Size = New System.Drawing.Size(137, 23)
        Me.Section7ComboBox1.TabIndex = 25
        '
        'Section7ComboBox2
        '
        Me.Section7ComboBox2.Location = New System.Drawing.Point(88, 65)
        Me.Section7ComboBox2.Name = "Section7ComboBox2"
        Me.Section7ComboBox2.Size = New System.Drawing.Size(137, 23)
        Me.Section7ComboBox2.TabIndex = 24
        '
        'Section7ComboBox3
        '
        Me.Section7ComboBox3.Location = New System.Drawing.Point(88, 131)
        Me.Section7ComboBox3.Name = "Section7ComboBox3"
        Me.Section7ComboBox3.Size = New System.Drawing.Size(137, 23)
        Me.Section7ComboBox3.TabIndex = 23
        '
        'Section7ComboBox4
        '
        Me.Section7ComboBox4.Location = New System.Drawing.Point(88, 32)
        Me.Section7ComboBox4.Name = "Section7ComboBox4"
        Me.Section7ComboBox4.Size = New System.Drawing.Size(137, 23)
        Me.Section7ComboBox4.TabIndex = 22
        '
        'Section7ComboBox5
        '
        Me.Section7ComboBox5.Location = New System.Drawing.Point(88, 98)
        Me.Section7ComboBox5.Name = "Section7ComboBox5"
        Me.Section7ComboBox5.Size = New System.Drawing.Size(137, 23)
        Me.Section7ComboBox5.TabIndex = 21
        Me.Section7ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Section7Button1
        '
        Me.Section7Button1.Location = New System.Drawing.Point(243, 27)
        Me.Section7Button1.Name = "Section7Button1"
        Me.Section7Button1.Size = New System.Drawing.Size(80, 29)
        Me.Section7Button1.TabIndex = 20
        Me.Section7Button1.Text = "EDIT"
        '
        'Section7Button2
        '
        Me.Section7Button2.Location = New System.Drawing.Point(243, 61)
        Me.Section7Button2.Name = "Section7Button2"
        Me.Section7Button2.Size = New System.Drawing.Size(80, 29)
        Me.Section7Button2.TabIndex = 19
        Me.Section7Button2.Text = "EDIT"
        '
        'Section7Button3
        '
        Me.Section7Button3.Location = New System.Drawing.Point(243, 126)
        Me.Section7Button3.Name = "Section7Button3"
        Me.Section7Button3.Size = New System.Drawing.Size(80, 29)
        Me.Section7Button3.TabIndex = 18
        Me.Section7Button3.Text = "EDIT"
        '
        'Section7Button4
        '
        Me.Section7Button4.Location = New System.Drawing.Point(243, 159)
        Me.Section7Button4.Name = "Section7Button4"
        Me.Section7Button4.Size = New System.Drawing.Size(80, 29)
        Me.Section7Button4.TabIndex = 17
        Me.Section7Button4.Text = "EDIT"
        '
        'Section7Label1
        '
        Me.Section7Label1.Location = New System.Drawing.Point(17, 166)
        Me.Section7Label1.Name = "Section7Label1"
        Me.Section7Label1.Size = New System.Drawing.Size(41, 23)
        Me.Section7Label1.TabIndex = 30
        Me.Section7Label1.Text = "TOP"
        '
        'Section7Label2
        '
        Me.Section7Label2.Location = New System.Drawing.Point(16, 69)
        Me.Section7Label2.Name = "Section7Label2"
        Me.Section7Label2.Size = New System.Drawing.Size(57, 23)
        Me.Section7Label2.TabIndex = 29
        Me.Section7Label2.Text = "ALARM2"
        '
        'Section7Label3
        '
        Me.Section7Label3.Location = New System.Drawing.Point(16, 36)
        Me.Section7Label3.Name = "Section7Label3"
        Me.Section7Label3.Size = New System.Drawing.Size(65, 23)
        Me.Section7Label3.TabIndex = 28
        Me.Section7Label3.Text = "BOTTOM"
        '
        'Section7Label4
        '
        Me.Section7Label4.Location = New System.Drawing.Point(17, 136)
        Me.Section7Label4.Name = "Section7Label4"
        Me.Section7Label4.Size = New System.Drawing.Size(65, 23)
        Me.Section7Label4.TabIndex = 27
        Me.Section7Label4.Text = "ALARM1"
        '
        'Section7Label5
        '
        Me.Section7Label5.Location = New System.Drawing.Point(16, 103)
        Me.Section7Label5.Name = "Section7Label5"
        Me.Section7Label5.Size = New System.Drawing.Size(57, 23)
        Me.Section7Label5.TabIndex = 26
        Me.Section7Label5.Text = StringTable.GetString(-1176785819)
        '
        'Section8
        '
        Me.Section8.BackColor = System.Drawing.Color.White
        Me.Section8.Controls.Add(Me.Section8Option1)
        Me.Section8.Controls.Add(Me.Section8Option2)
        Me.Section8.Location = New System.Drawing.Point(852, 491)
        Me.Section8.Name = "Section8"
        Me.Section8.Size = New System.Drawing.Size(330, 60)
        Me.Section8.TabIndex = 137
        Me.Section8.Text = "SMS ALARM"
        '
        'Section8Option1
        '
        Me.Section8Option1.Location = New System.Drawing.Point(142, 23)
        Me.Section8Option1.Name = "Section8Option1"
        Me.Section8Option1.Size = New System.Drawing.Size(181, 20)
        Me.Section8Option1.TabIndex = 95
        Me.Section8Option1.Text = "Pengirim SMS"
        '
        'Section8Option2
        '
        Me.Section8Option2.Location = New System.Drawing.Point(16, 23)
        Me.Section8Option2.Name = "Section8Option2"
        Me.Section8Option2.Size = New System.Drawing.Size(120, 20)
        Me.Section8Option2.TabIndex = 94
        Me.Section8Option2.Text = "Pengirim SMS"
        '
        'Section9
        '
        Me.Section9.BackColor = System.Drawing.Color.White
        Me.Section9.Controls.Add(Me.Section9RadioButton1)
        Me.Section9.Controls.Add(Me.Section9RadioButton2)
        Me.Section9.Location = New System.Drawing.Point(40, 519)
        Me.Section9.Name = "Section9"
        Me.Section9.Size = New System.Drawing.Size(400, 60)
        Me.Section9.TabIndex = 71
        Me.Section9.Text = "Mode Dummy"
        '
        'Section9RadioButton1
        '
        Me.Section9RadioButton1.Location = New System.Drawing.Point(24, 24)
        Me.Section9RadioButton1.Name = "Section9RadioButton1"
        Me.Section9RadioButton1.Size = New System.Drawing.Size(80, 20)
        Me.Section9RadioButton1.TabIndex = 73
        Me.Section9RadioButton1.Text = "Tidak"
        '
        'Section9RadioButton2
        '
        Me.Section9RadioButton2.Location = New System.Drawing.Point(111, 24)
        Me.Section9RadioButton2.Name = "Section9RadioButton2"
        Me.Section9RadioButton2.Size = New System.Drawing.Size(80, 20)
        Me.Section9RadioButton2.TabIndex = 72
        Me.Section9RadioButton2.Text = "Ya"
        '
        'Section10
        '
        Me.Section10.BackColor = System.Drawing.Color.White
        Me.Section10.Controls.Add(Me.Section10TextBox1)
        Me.Section10.Controls.Add(Me.Section10TextBox2)
        Me.Section10.Controls.Add(Me.Section10TextBox3)
        Me.Section10.Controls.Add(Me.Section10Label1)
        Me.Section10.Controls.Add(Me.Section10Label2)
        Me.Section10.Controls.Add(Me.Section10Label3)
        Me.Section10.Location = New System.Drawing.Point(40, 40)
        Me.Section10.Name = "Section10"
        Me.Section10.Size = New System.Drawing.Size(400, 129)
        Me.Section10.TabIndex = 87
        Me.Section10.Text = "  Setup Database Password    "
        '
        'Section10TextBox1
        '
        Me.Section10TextBox1.Location = New System.Drawing.Point(130, 56)
        Me.Section10TextBox1.Name = "Section10TextBox1"
        Me.Section10TextBox1.Size = New System.Drawing.Size(233, 23)
        Me.Section10TextBox1.TabIndex = 92
        '
        'Section10TextBox2
        '
        Me.Section10TextBox2.Location = New System.Drawing.Point(130, 85)
        Me.Section10TextBox2.Name = "Section10TextBox2"
        Me.Section10TextBox2.Size = New System.Drawing.Size(233, 23)
        Me.Section10TextBox2.TabIndex = 91
        '
        'Section10TextBox3
        '
        Me.Section10TextBox3.Location = New System.Drawing.Point(130, 27)
        Me.Section10TextBox3.Name = "Section10TextBox3"
        Me.Section10TextBox3.Size = New System.Drawing.Size(233, 23)
        Me.Section10TextBox3.TabIndex = 90
        '
        'Section10Label1
        '
        Me.Section10Label1.Location = New System.Drawing.Point(32, 64)
        Me.Section10Label1.Name = "Section10Label1"
        Me.Section10Label1.Size = New System.Drawing.Size(49, 17)
        Me.Section10Label1.TabIndex = 93
        Me.Section10Label1.Text = "IPADDRESS"
        '
        'Section10Label2
        '
        Me.Section10Label2.Location = New System.Drawing.Point(32, 32)
        Me.Section10Label2.Name = "Section10Label2"
        Me.Section10Label2.Size = New System.Drawing.Size(57, 21)
        Me.Section10Label2.TabIndex = 89
        Me.Section10Label2.Text = "USER NAME"
        '
        'Section10Label3
        '
        Me.Section10Label3.Location = New System.Drawing.Point(32, 96)
        Me.Section10Label3.Name = "Section10Label3"
        Me.Section10Label3.Size = New System.Drawing.Size(57, 17)
        Me.Section10Label3.TabIndex = 88
        Me.Section10Label3.Text = StringTable.GetString(-1176784715)
        '
        'Section11
        '
        Me.Section11.BackColor = System.Drawing.Color.White
        Me.Section11.Controls.Add(Me.Section11TextBox)
        Me.Section11.Controls.Add(Me.Section11Label)
        Me.Section11.Controls.Add(Me.Section11ComboBox)
        Me.Section11.Location = New System.Drawing.Point(40, 175)
        Me.Section11.Name = "Section11"
        Me.Section11.Size = New System.Drawing.Size(400, 338)
        Me.Section11.TabIndex = 129
        Me.Section11.Text = "LOKASI DAN OUTPUT MONITORING"
        '
        'Section11TextBox
        '
        Me.Section11TextBox.Location = New System.Drawing.Point(130, 95)
        Me.Section11TextBox.Name = "Section11TextBox"
        Me.Section11TextBox.Size = New System.Drawing.Size(225, 23)
        Me.Section11TextBox.TabIndex = 141
        '
        'Section11Label
        '
        Me.Section11Label.Location = New System.Drawing.Point(16, 97)
        Me.Section11Label.Name = "Section11Label"
        Me.Section11Label.Size = New System.Drawing.Size(104, 20)
        Me.Section11Label.TabIndex = 142
        Me.Section11Label.Text = "Nama Lokasi"
        '
        'Section11ComboBox
        '
        Me.Section11ComboBox.Location = New System.Drawing.Point(130, 164)
        Me.Section11ComboBox.Name = "Section11ComboBox"
        Me.Section11ComboBox.Size = New System.Drawing.Size(137, 23)
        Me.Section11ComboBox.TabIndex = 19
        Me.Section11ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'DatabaseQueryForm
        '
        Me.ClientSize = New System.Drawing.Size(1234, 661)
        Me.Controls.Add(Me.MainTextBox)
        Me.Controls.Add(Me.MainLabel)
        Me.Controls.Add(Me.SecondLabel)
        Me.Controls.Add(Me.ThirdLabel)
        Me.Controls.Add(Me.FourthLabel)
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(Me.Section1)
        Me.Controls.Add(Me.Section2)
        Me.Controls.Add(Me.Section3)
        Me.Controls.Add(Me.Section4)
        Me.Controls.Add(Me.Section5)
        Me.Controls.Add(Me.Section6)
        Me.Controls.Add(Me.Section7)
        Me.Controls.Add(Me.Section8)
        Me.Controls.Add(Me.Section9)
        Me.Controls.Add(Me.Section10)
        Me.Controls.Add(Me.Section11)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "DatabaseQueryForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DatabaseQueryForm"
        Me.ContentPanel.ResumeLayout(False)
        Me.Section1.ResumeLayout(False)
        Me.Section2.ResumeLayout(False)
        Me.Section3.ResumeLayout(False)
        Me.Section4.ResumeLayout(False)
        Me.Section5.ResumeLayout(False)
        Me.Section6.ResumeLayout(False)
        Me.Section7.ResumeLayout(False)
        Me.Section8.ResumeLayout(False)
        Me.Section9.ResumeLayout(False)
        Me.Section10.ResumeLayout(False)
        Me.Section11.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
