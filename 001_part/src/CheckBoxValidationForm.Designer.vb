Partial Friend NotInheritable Class CheckBoxValidationForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents ContentPanel As Panel
    Friend WithEvents SaveButton As Button
    Public WithEvents CancelButton As Button
    Public WithEvents ResetButton As Button
    Public WithEvents EnableCheckBox As CheckBox
    Public WithEvents OptionsGroup As GroupBox
    Public WithEvents AutoSaveCheckBox As CheckBox
    Public WithEvents ShowHiddenCheckBox As CheckBox
    Public WithEvents CompactViewCheckBox As CheckBox
    Public WithEvents ShowTipsCheckBox As CheckBox
    Public WithEvents LogChangesCheckBox As CheckBox
    Public WithEvents AllowRemoteCheckBox As CheckBox
    Public WithEvents NotifyUserCheckBox As CheckBox
    Public WithEvents AdvancedGroup As GroupBox
    Public WithEvents RetryOnFailCheckBox As CheckBox
    Public WithEvents VerboseLogCheckBox As CheckBox
    Public WithEvents CompressCheckBox As CheckBox
    Public WithEvents BackupCheckBox As CheckBox
    Public WithEvents CacheCheckBox As CheckBox
    Public WithEvents ArchiveCheckBox As CheckBox
    Public WithEvents PreviewCheckBox As CheckBox
    Public WithEvents SyncCheckBox As CheckBox
    Public WithEvents ValidateCheckBox As CheckBox
    Public WithEvents IndexCheckBox As CheckBox
    Public WithEvents TrackCheckBox As CheckBox
    Public WithEvents ThemeCheckBox As CheckBox
    Public WithEvents ThemeGroup As GroupBox
    Public WithEvents HighContrastCheckBox As CheckBox
    Public WithEvents ReadOnlyCheckBox As CheckBox
    Public WithEvents StartupCheckBox As CheckBox
    Public WithEvents MinimizeCheckBox As CheckBox
    Public WithEvents LayoutGroup As GroupBox
    Public WithEvents GridCheckBox As CheckBox
    Public WithEvents SnapCheckBox As CheckBox
    Public WithEvents WrapCheckBox As CheckBox
    Public WithEvents FilterGroup As GroupBox
    Public WithEvents FilterCaseCheckBox As CheckBox
    Public WithEvents FilterRegexCheckBox As CheckBox
    Public WithEvents FilterInvertCheckBox As CheckBox
    Public WithEvents ExportGroup As GroupBox
    Public WithEvents NameTextBox As TextBox
    Public WithEvents PathTextBox As TextBox
    Public WithEvents FilterTextBox As TextBox
    Public WithEvents NoteTextBox As TextBox
    Public WithEvents SizeTextBox As TextBox
    Public WithEvents NameLabel As Label
    Public WithEvents PathLabel As Label
    Public WithEvents FilterLabel As Label
    Public WithEvents NoteLabel As Label
    Public WithEvents SizeLabel As Label
    Public WithEvents ActionsGroup As GroupBox
    Public WithEvents ModeComboBox As ComboBox
    Public WithEvents SortComboBox As ComboBox
    Public WithEvents FormatComboBox As ComboBox
    Public WithEvents EncodingComboBox As ComboBox
    Public WithEvents LanguageComboBox As ComboBox
    Public WithEvents ApplyButton As Button
    Public WithEvents HelpButton As Button

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Me.HelpToolTip = New System.Windows.Forms.ToolTip(Me._components)
        Me._textBox01 = New System.Windows.Forms.TextBox
        Me._label01 = New System.Windows.Forms.Label
        Me._label02 = New System.Windows.Forms.Label
        Me._label03 = New System.Windows.Forms.Label
        Me._label04 = New System.Windows.Forms.Label
        Me._mainPanel = New System.Windows.Forms.Panel
        Me._button01 = New System.Windows.Forms.Button
        Me._button02 = New System.Windows.Forms.Button
        Me._button03 = New System.Windows.Forms.Button
        Me._checkBox01 = New System.Windows.Forms.CheckBox
        Me._groupBox01 = New System.Windows.Forms.GroupBox
        Me._checkBox02 = New System.Windows.Forms.CheckBox
        Me._checkBox03 = New System.Windows.Forms.CheckBox
        Me._checkBox04 = New System.Windows.Forms.CheckBox
        Me._checkBox05 = New System.Windows.Forms.CheckBox
        Me._checkBox06 = New System.Windows.Forms.CheckBox
        Me._checkBox07 = New System.Windows.Forms.CheckBox
        Me._checkBox08 = New System.Windows.Forms.CheckBox
        Me._groupBox02 = New System.Windows.Forms.GroupBox
        Me._checkBox09 = New System.Windows.Forms.CheckBox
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
        Me._groupBox03 = New System.Windows.Forms.GroupBox
        Me._checkBox21 = New System.Windows.Forms.CheckBox
        Me._checkBox22 = New System.Windows.Forms.CheckBox
        Me._checkBox23 = New System.Windows.Forms.CheckBox
        Me._checkBox24 = New System.Windows.Forms.CheckBox
        Me._groupBox04 = New System.Windows.Forms.GroupBox
        Me._checkBox25 = New System.Windows.Forms.CheckBox
        Me._checkBox26 = New System.Windows.Forms.CheckBox
        Me._checkBox27 = New System.Windows.Forms.CheckBox
        Me._groupBox05 = New System.Windows.Forms.GroupBox
        Me._checkBox28 = New System.Windows.Forms.CheckBox
        Me._checkBox29 = New System.Windows.Forms.CheckBox
        Me._checkBox30 = New System.Windows.Forms.CheckBox
        Me._groupBox06 = New System.Windows.Forms.GroupBox
        Me._textBox02 = New System.Windows.Forms.TextBox
        Me._textBox03 = New System.Windows.Forms.TextBox
        Me._textBox04 = New System.Windows.Forms.TextBox
        Me._textBox05 = New System.Windows.Forms.TextBox
        Me._textBox06 = New System.Windows.Forms.TextBox
        Me._label05 = New System.Windows.Forms.Label
        Me._label06 = New System.Windows.Forms.Label
        Me._label07 = New System.Windows.Forms.Label
        Me._label08 = New System.Windows.Forms.Label
        Me._label09 = New System.Windows.Forms.Label
        Me._groupBox07 = New System.Windows.Forms.GroupBox
        Me._comboBox01 = New System.Windows.Forms.ComboBox
        Me._comboBox02 = New System.Windows.Forms.ComboBox
        Me._comboBox03 = New System.Windows.Forms.ComboBox
        Me._comboBox04 = New System.Windows.Forms.ComboBox
        Me._comboBox05 = New System.Windows.Forms.ComboBox
        Me._button04 = New System.Windows.Forms.Button
        Me._button05 = New System.Windows.Forms.Button
        Me._button06 = New System.Windows.Forms.Button
        Me._button07 = New System.Windows.Forms.Button
        Me._label10 = New System.Windows.Forms.Label
        Me._label11 = New System.Windows.Forms.Label
        Me._label12 = New System.Windows.Forms.Label
        Me._label13 = New System.Windows.Forms.Label
        Me._label14 = New System.Windows.Forms.Label
        Me._groupBox08 = New System.Windows.Forms.GroupBox
        Me._checkBox31 = New System.Windows.Forms.CheckBox
        Me._checkBox32 = New System.Windows.Forms.CheckBox
        Me._groupBox09 = New System.Windows.Forms.GroupBox
        Me._radioButton01 = New System.Windows.Forms.RadioButton
        Me._radioButton02 = New System.Windows.Forms.RadioButton
        Me._groupBox10 = New System.Windows.Forms.GroupBox
        Me._textBox07 = New System.Windows.Forms.TextBox
        Me._textBox08 = New System.Windows.Forms.TextBox
        Me._textBox09 = New System.Windows.Forms.TextBox
        Me._label15 = New System.Windows.Forms.Label
        Me._label16 = New System.Windows.Forms.Label
        Me._label17 = New System.Windows.Forms.Label
        Me._groupBox11 = New System.Windows.Forms.GroupBox
        Me._label18 = New System.Windows.Forms.Label
        Me._textBox10 = New System.Windows.Forms.TextBox
        Me._label19 = New System.Windows.Forms.Label
        Me._comboBox06 = New System.Windows.Forms.ComboBox
        Me._label20 = New System.Windows.Forms.Label
        Me._textBox11 = New System.Windows.Forms.TextBox
        Me._label21 = New System.Windows.Forms.Label
        Me._label22 = New System.Windows.Forms.Label
        Me._comboBox07 = New System.Windows.Forms.ComboBox
        Me._comboBox08 = New System.Windows.Forms.ComboBox
        Me._textBox12 = New System.Windows.Forms.TextBox
        Me._button08 = New System.Windows.Forms.Button
        Me._button09 = New System.Windows.Forms.Button
        Me._comboBox09 = New System.Windows.Forms.ComboBox
        Me._comboBox10 = New System.Windows.Forms.ComboBox
        Me._comboBox11 = New System.Windows.Forms.ComboBox
        Me._button10 = New System.Windows.Forms.Button
        Me._label23 = New System.Windows.Forms.Label
        Me._label24 = New System.Windows.Forms.Label
        Me._label25 = New System.Windows.Forms.Label
        Me._label26 = New System.Windows.Forms.Label
        Me._mainPanel.SuspendLayout()
        Me._groupBox01.SuspendLayout()
        Me._groupBox02.SuspendLayout()
        Me._groupBox03.SuspendLayout()
        Me._groupBox04.SuspendLayout()
        Me._groupBox05.SuspendLayout()
        Me._groupBox06.SuspendLayout()
        Me._groupBox07.SuspendLayout()
        Me._groupBox08.SuspendLayout()
        Me._groupBox09.SuspendLayout()
        Me._groupBox10.SuspendLayout()
        Me._groupBox11.SuspendLayout()
        Me.SuspendLayout()
        '
        '_textBox01
        '
        Me._textBox01.Location = New System.Drawing.Point(1070, 12)
        Me._textBox01.Name = "_textBox01"
        Me._textBox01.Size = New System.Drawing.Size(17, 20)
        Me._textBox01.TabIndex = 0
        Me._textBox01.Visible = False
        '
        '_label01
        '
        Me._label01.Location = New System.Drawing.Point(1102, 12)
        Me._label01.Name = "_label01"
        Me._label01.Size = New System.Drawing.Size(17, 17)
        Me._label01.TabIndex = 4
        Me._label01.Visible = False
        '
        '_label02
        '
        Me._label02.Location = New System.Drawing.Point(1214, 12)
        Me._label02.Name = "_label02"
        Me._label02.Size = New System.Drawing.Size(17, 17)
        Me._label02.TabIndex = 3
        Me._label02.Visible = False
        '
        '_label03
        '
        Me._label03.Location = New System.Drawing.Point(1142, 12)
        Me._label03.Name = "_label03"
        Me._label03.Size = New System.Drawing.Size(17, 17)
        Me._label03.TabIndex = 2
        Me._label03.Visible = False
        '
        '_label04
        '
        Me._label04.Location = New System.Drawing.Point(1182, 12)
        Me._label04.Name = "_label04"
        Me._label04.Size = New System.Drawing.Size(17, 17)
        Me._label04.TabIndex = 1
        Me._label04.Visible = False
        '
        '_mainPanel
        '
        Me._mainPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._mainPanel.Controls.Add(Me._button01)
        Me._mainPanel.Controls.Add(Me._button02)
        Me._mainPanel.Controls.Add(Me._button03)
        Me._mainPanel.Controls.Add(Me._checkBox01)
        Me._mainPanel.Location = New System.Drawing.Point(0, 592)
        Me._mainPanel.Name = "_mainPanel"
        Me._mainPanel.Size = New System.Drawing.Size(1234, 69)
        Me._mainPanel.TabIndex = 92
        '
        '_button01
        '
        Me._button01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._button01.Location = New System.Drawing.Point(322, 10)
        Me._button01.Name = "_button01"
        Me._button01.Size = New System.Drawing.Size(150, 46)
        Me._button01.TabIndex = 123
        Me._button01.Text = "BATAL"
        '
        '_button02
        '
        Me._button02.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._button02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._button02.Location = New System.Drawing.Point(10, 10)
        Me._button02.Name = "_button02"
        Me._button02.Size = New System.Drawing.Size(150, 46)
        Me._button02.TabIndex = 68
        Me._button02.Text = "SETUP"
        '
        '_button03
        '
        Me._button03.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._button03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._button03.Location = New System.Drawing.Point(166, 10)
        Me._button03.Name = "_button03"
        Me._button03.Size = New System.Drawing.Size(150, 46)
        Me._button03.TabIndex = 67
        Me._button03.Text = "SIMPAN"
        '
        '_checkBox01
        '
        Me._checkBox01.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._checkBox01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._checkBox01.Location = New System.Drawing.Point(716, 25)
        Me._checkBox01.Name = "_checkBox01"
        Me._checkBox01.Size = New System.Drawing.Size(145, 29)
        Me._checkBox01.TabIndex = 65
        Me._checkBox01.Text = "Program Komunikasi"
        '
        '_groupBox01
        '
        Me._groupBox01.BackColor = System.Drawing.Color.White
        Me._groupBox01.Controls.Add(Me._checkBox02)
        Me._groupBox01.Controls.Add(Me._checkBox03)
        Me._groupBox01.Controls.Add(Me._checkBox04)
        Me._groupBox01.Controls.Add(Me._checkBox05)
        Me._groupBox01.Controls.Add(Me._checkBox06)
        Me._groupBox01.Controls.Add(Me._checkBox07)
        Me._groupBox01.Controls.Add(Me._checkBox08)
        Me._groupBox01.Location = New System.Drawing.Point(446, 186)
        Me._groupBox01.Name = "_groupBox01"
        Me._groupBox01.Size = New System.Drawing.Size(400, 104)
        Me._groupBox01.TabIndex = 134
        Me._groupBox01.Text = "Grafik Short"
        '
        '_checkBox02
        '
        Me._checkBox02.Location = New System.Drawing.Point(16, 32)
        Me._checkBox02.Name = "_checkBox02"
        Me._checkBox02.Size = New System.Drawing.Size(90, 27)
        Me._checkBox02.TabIndex = 51
        Me._checkBox02.Text = "IC SUM"
        '
        '_checkBox03
        '
        Me._checkBox03.Location = New System.Drawing.Point(208, 30)
        Me._checkBox03.Name = "_checkBox03"
        Me._checkBox03.Size = New System.Drawing.Size(89, 23)
        Me._checkBox03.TabIndex = 50
        Me._checkBox03.Text = "PREC"
        '
        '_checkBox04
        '
        Me._checkBox04.Location = New System.Drawing.Point(112, 32)
        Me._checkBox04.Name = "_checkBox04"
        Me._checkBox04.Size = New System.Drawing.Size(73, 23)
        Me._checkBox04.TabIndex = 49
        Me._checkBox04.Text = "TEMPERATUR"
        '
        '_checkBox05
        '
        Me._checkBox05.Location = New System.Drawing.Point(16, 63)
        Me._checkBox05.Name = "_checkBox05"
        Me._checkBox05.Size = New System.Drawing.Size(89, 23)
        Me._checkBox05.TabIndex = 48
        Me._checkBox05.Text = "MOISTURE"
        '
        '_checkBox06
        '
        Me._checkBox06.Location = New System.Drawing.Point(304, 29)
        Me._checkBox06.Name = "_checkBox06"
        Me._checkBox06.Size = New System.Drawing.Size(73, 23)
        Me._checkBox06.TabIndex = 47
        Me._checkBox06.Text = "KETERANGAN"
        '
        '_checkBox07
        '
        Me._checkBox07.Location = New System.Drawing.Point(208, 63)
        Me._checkBox07.Name = "_checkBox07"
        Me._checkBox07.Size = New System.Drawing.Size(65, 23)
        Me._checkBox07.TabIndex = 46
        Me._checkBox07.Text = "IC NI"
        '
        '_checkBox08
        '
        Me._checkBox08.Location = New System.Drawing.Point(112, 63)
        Me._checkBox08.Name = "_checkBox08"
        Me._checkBox08.Size = New System.Drawing.Size(81, 23)
        Me._checkBox08.TabIndex = 45
        Me._checkBox08.Text = "Hari"
        '
        '_groupBox02
        '
        Me._groupBox02.BackColor = System.Drawing.Color.White
        Me._groupBox02.Controls.Add(Me._checkBox09)
        Me._groupBox02.Controls.Add(Me._checkBox10)
        Me._groupBox02.Controls.Add(Me._checkBox11)
        Me._groupBox02.Controls.Add(Me._checkBox12)
        Me._groupBox02.Controls.Add(Me._checkBox13)
        Me._groupBox02.Controls.Add(Me._checkBox14)
        Me._groupBox02.Controls.Add(Me._checkBox15)
        Me._groupBox02.Controls.Add(Me._checkBox16)
        Me._groupBox02.Controls.Add(Me._checkBox17)
        Me._groupBox02.Controls.Add(Me._checkBox18)
        Me._groupBox02.Controls.Add(Me._checkBox19)
        Me._groupBox02.Controls.Add(Me._checkBox20)
        Me._groupBox02.Location = New System.Drawing.Point(446, 40)
        Me._groupBox02.Name = "_groupBox02"
        Me._groupBox02.Size = New System.Drawing.Size(400, 138)
        Me._groupBox02.TabIndex = 133
        Me._groupBox02.Text = "CHECKBOX LOKASI"
        '
        '_checkBox09
        '
        Me._checkBox09.Location = New System.Drawing.Point(304, 32)
        Me._checkBox09.Name = "_checkBox09"
        Me._checkBox09.Size = New System.Drawing.Size(90, 27)
        Me._checkBox09.TabIndex = 35
        Me._checkBox09.Text = "JENIS LIMBAH"
        '
        '_checkBox10
        '
        Me._checkBox10.Location = New System.Drawing.Point(16, 63)
        Me._checkBox10.Name = "_checkBox10"
        Me._checkBox10.Size = New System.Drawing.Size(90, 27)
        Me._checkBox10.TabIndex = 43
        Me._checkBox10.Text = "BUKA TUTUP"
        '
        '_checkBox11
        '
        Me._checkBox11.Location = New System.Drawing.Point(112, 96)
        Me._checkBox11.Name = "_checkBox11"
        Me._checkBox11.Size = New System.Drawing.Size(90, 27)
        Me._checkBox11.TabIndex = 42
        Me._checkBox11.Text = "MISTING"
        '
        '_checkBox12
        '
        Me._checkBox12.Location = New System.Drawing.Point(112, 63)
        Me._checkBox12.Name = "_checkBox12"
        Me._checkBox12.Size = New System.Drawing.Size(90, 27)
        Me._checkBox12.TabIndex = 41
        Me._checkBox12.Text = "SUARA"
        '
        '_checkBox13
        '
        Me._checkBox13.Location = New System.Drawing.Point(112, 32)
        Me._checkBox13.Name = "_checkBox13"
        Me._checkBox13.Size = New System.Drawing.Size(90, 27)
        Me._checkBox13.TabIndex = 40
        Me._checkBox13.Text = "LAMPU"
        '
        '_checkBox14
        '
        Me._checkBox14.Location = New System.Drawing.Point(208, 96)
        Me._checkBox14.Name = "_checkBox14"
        Me._checkBox14.Size = New System.Drawing.Size(90, 27)
        Me._checkBox14.TabIndex = 39
        Me._checkBox14.Text = "JENIS KIPAS"
        '
        '_checkBox15
        '
        Me._checkBox15.Location = New System.Drawing.Point(16, 96)
        Me._checkBox15.Name = "_checkBox15"
        Me._checkBox15.Size = New System.Drawing.Size(90, 27)
        Me._checkBox15.TabIndex = 38
        Me._checkBox15.Text = "PEMANAS"
        '
        '_checkBox16
        '
        Me._checkBox16.Location = New System.Drawing.Point(208, 32)
        Me._checkBox16.Name = "_checkBox16"
        Me._checkBox16.Size = New System.Drawing.Size(90, 27)
        Me._checkBox16.TabIndex = 37
        Me._checkBox16.Text = "CURTAIN"
        '
        '_checkBox17
        '
        Me._checkBox17.Location = New System.Drawing.Point(208, 63)
        Me._checkBox17.Name = "_checkBox17"
        Me._checkBox17.Size = New System.Drawing.Size(90, 27)
        Me._checkBox17.TabIndex = 36
        Me._checkBox17.Text = StringTable.GetString(-1176794085)
        '
        '_checkBox18
        '
        Me._checkBox18.Location = New System.Drawing.Point(16, 32)
        Me._checkBox18.Name = "_checkBox18"
        Me._checkBox18.Size = New System.Drawing.Size(90, 27)
        Me._checkBox18.TabIndex = 34
        Me._checkBox18.Text = "LAMPU"
        '
        '_checkBox19
        '
        Me._checkBox19.Location = New System.Drawing.Point(304, 63)
        Me._checkBox19.Name = "_checkBox19"
        Me._checkBox19.Size = New System.Drawing.Size(90, 27)
        Me._checkBox19.TabIndex = 33
        Me._checkBox19.Text = StringTable.GetString(-1176793646)
        '
        '_checkBox20
        '
        Me._checkBox20.Location = New System.Drawing.Point(304, 96)
        Me._checkBox20.Name = "_checkBox20"
        Me._checkBox20.Size = New System.Drawing.Size(90, 27)
        Me._checkBox20.TabIndex = 32
        Me._checkBox20.Text = "LIMBAH"
        '
        '_groupBox03
        '
        Me._groupBox03.BackColor = System.Drawing.Color.White
        Me._groupBox03.Controls.Add(Me._checkBox21)
        Me._groupBox03.Controls.Add(Me._checkBox22)
        Me._groupBox03.Controls.Add(Me._checkBox23)
        Me._groupBox03.Controls.Add(Me._checkBox24)
        Me._groupBox03.Location = New System.Drawing.Point(446, 447)
        Me._groupBox03.Name = "_groupBox03"
        Me._groupBox03.Size = New System.Drawing.Size(400, 69)
        Me._groupBox03.TabIndex = 132
        Me._groupBox03.Text = "Grafik Update"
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
        '_groupBox04
        '
        Me._groupBox04.BackColor = System.Drawing.Color.White
        Me._groupBox04.Controls.Add(Me._checkBox25)
        Me._groupBox04.Controls.Add(Me._checkBox26)
        Me._groupBox04.Controls.Add(Me._checkBox27)
        Me._groupBox04.Location = New System.Drawing.Point(446, 372)
        Me._groupBox04.Name = "_groupBox04"
        Me._groupBox04.Size = New System.Drawing.Size(400, 69)
        Me._groupBox04.TabIndex = 131
        Me._groupBox04.Text = "Send Program"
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
        '_groupBox05
        '
        Me._groupBox05.BackColor = System.Drawing.Color.White
        Me._groupBox05.Controls.Add(Me._checkBox28)
        Me._groupBox05.Controls.Add(Me._checkBox29)
        Me._groupBox05.Controls.Add(Me._checkBox30)
        Me._groupBox05.Location = New System.Drawing.Point(446, 296)
        Me._groupBox05.Name = "_groupBox05"
        Me._groupBox05.Size = New System.Drawing.Size(400, 69)
        Me._groupBox05.TabIndex = 130
        Me._groupBox05.Text = "Grafik Long"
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
        '_groupBox06
        '
        Me._groupBox06.BackColor = System.Drawing.Color.White
        Me._groupBox06.Controls.Add(Me._textBox02)
        Me._groupBox06.Controls.Add(Me._textBox03)
        Me._groupBox06.Controls.Add(Me._textBox04)
        Me._groupBox06.Controls.Add(Me._textBox05)
        Me._groupBox06.Controls.Add(Me._textBox06)
        Me._groupBox06.Controls.Add(Me._label05)
        Me._groupBox06.Controls.Add(Me._label06)
        Me._groupBox06.Controls.Add(Me._label07)
        Me._groupBox06.Controls.Add(Me._label08)
        Me._groupBox06.Controls.Add(Me._label09)
        Me._groupBox06.Location = New System.Drawing.Point(852, 260)
        Me._groupBox06.Name = "_groupBox06"
        Me._groupBox06.Size = New System.Drawing.Size(330, 225)
        Me._groupBox06.TabIndex = 136
        Me._groupBox06.Text = "INPUT ALARM"
        '
        '_textBox02
        '
        Me._textBox02.Location = New System.Drawing.Point(88, 43)
        Me._textBox02.Name = "_textBox02"
        Me._textBox02.Size = New System.Drawing.Size(209, 16)
        Me._textBox02.TabIndex = 10
        '
        '_textBox03
        '
        Me._textBox03.Location = New System.Drawing.Point(88, 76)
        Me._textBox03.Name = "_textBox03"
        Me._textBox03.Size = New System.Drawing.Size(209, 16)
        Me._textBox03.TabIndex = 9
        '
        '_textBox04
        '
        Me._textBox04.Location = New System.Drawing.Point(88, 109)
        Me._textBox04.Name = "_textBox04"
        Me._textBox04.Size = New System.Drawing.Size(209, 16)
        Me._textBox04.TabIndex = 8
        '
        '_textBox05
        '
        Me._textBox05.Location = New System.Drawing.Point(88, 142)
        Me._textBox05.Name = "_textBox05"
        Me._textBox05.Size = New System.Drawing.Size(209, 16)
        Me._textBox05.TabIndex = 7
        '
        '_textBox06
        '
        Me._textBox06.Location = New System.Drawing.Point(88, 175)
        Me._textBox06.Name = "_textBox06"
        Me._textBox06.Size = New System.Drawing.Size(209, 16)
        Me._textBox06.TabIndex = 6
        '
        '_label05
        '
        Me._label05.Location = New System.Drawing.Point(17, 177)
        Me._label05.Name = "_label05"
        Me._label05.Size = New System.Drawing.Size(41, 23)
        Me._label05.TabIndex = 15
        Me._label05.Text = "TOP"
        '
        '_label06
        '
        Me._label06.Location = New System.Drawing.Point(16, 78)
        Me._label06.Name = "_label06"
        Me._label06.Size = New System.Drawing.Size(57, 23)
        Me._label06.TabIndex = 14
        Me._label06.Text = "ALARM2"
        '
        '_label07
        '
        Me._label07.Location = New System.Drawing.Point(16, 45)
        Me._label07.Name = "_label07"
        Me._label07.Size = New System.Drawing.Size(65, 23)
        Me._label07.TabIndex = 13
        Me._label07.Text = "BOTTOM"
        '
        '_label08
        '
        Me._label08.Location = New System.Drawing.Point(16, 144)
        Me._label08.Name = "_label08"
        Me._label08.Size = New System.Drawing.Size(65, 23)
        Me._label08.TabIndex = 12
        Me._label08.Text = "ALARM1"
        '
        '_label09
        '
        Me._label09.Location = New System.Drawing.Point(17, 111)
        Me._label09.Name = "_label09"
        Me._label09.Size = New System.Drawing.Size(57, 23)
        Me._label09.TabIndex = 11
        Me._label09.Text = StringTable.GetString(-1176785819)
        '
        '_groupBox07
        '
        Me._groupBox07.BackColor = System.Drawing.Color.White
        Me._groupBox07.Controls.Add(Me._comboBox01)
        Me._groupBox07.Controls.Add(Me._comboBox02)
        Me._groupBox07.Controls.Add(Me._comboBox03)
        Me._groupBox07.Controls.Add(Me._comboBox04)
        Me._groupBox07.Controls.Add(Me._comboBox05)
        Me._groupBox07.Controls.Add(Me._button04)
        Me._groupBox07.Controls.Add(Me._button05)
        Me._groupBox07.Controls.Add(Me._button06)
        Me._groupBox07.Controls.Add(Me._button07)
        Me._groupBox07.Controls.Add(Me._label10)
        Me._groupBox07.Controls.Add(Me._label11)
        Me._groupBox07.Controls.Add(Me._label12)
        Me._groupBox07.Controls.Add(Me._label13)
        Me._groupBox07.Controls.Add(Me._label14)
        Me._groupBox07.Location = New System.Drawing.Point(852, 40)
        Me._groupBox07.Name = "_groupBox07"
        Me._groupBox07.Size = New System.Drawing.Size(330, 214)
        Me._groupBox07.TabIndex = 135
        Me._groupBox07.Text = "NAMA LOKASI OUTPUT"
        '
        '_comboBox01
        '
        Me._comboBox01.Location = New System.Drawing.Point(88, 164)
        Me._comboBox01.Name = "_comboBox01"
        Me._comboBox01.Size = New System.Drawing.Size(137, 23)
        Me._comboBox01.TabIndex = 25
        '
        '_comboBox02
        '
        Me._comboBox02.Location = New System.Drawing.Point(88, 65)
        Me._comboBox02.Name = "_comboBox02"
        Me._comboBox02.Size = New System.Drawing.Size(137, 23)
        Me._comboBox02.TabIndex = 24
        '
        '_comboBox03
        '
        Me._comboBox03.Location = New System.Drawing.Point(88, 131)
        Me._comboBox03.Name = "_comboBox03"
        Me._comboBox03.Size = New System.Drawing.Size(137, 23)
        Me._comboBox03.TabIndex = 23
        '
        '_comboBox04
        '
        Me._comboBox04.Location = New System.Drawing.Point(88, 32)
        Me._comboBox04.Name = "_comboBox04"
        Me._comboBox04.Size = New System.Drawing.Size(137, 23)
        Me._comboBox04.TabIndex = 22
        '
        '_comboBox05
        '
        Me._comboBox05.Location = New System.Drawing.Point(88, 98)
        Me._comboBox05.Name = "_comboBox05"
        Me._comboBox05.Size = New System.Drawing.Size(137, 23)
        Me._comboBox05.TabIndex = 21
        Me._comboBox05.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        '_button04
        '
        Me._button04.Location = New System.Drawing.Point(243, 27)
        Me._button04.Name = "_button04"
        Me._button04.Size = New System.Drawing.Size(80, 29)
        Me._button04.TabIndex = 20
        Me._button04.Text = "EDIT"
        '
        '_button05
        '
        Me._button05.Location = New System.Drawing.Point(243, 61)
        Me._button05.Name = "_button05"
        Me._button05.Size = New System.Drawing.Size(80, 29)
        Me._button05.TabIndex = 19
        Me._button05.Text = "EDIT"
        '
        '_button06
        '
        Me._button06.Location = New System.Drawing.Point(243, 126)
        Me._button06.Name = "_button06"
        Me._button06.Size = New System.Drawing.Size(80, 29)
        Me._button06.TabIndex = 18
        Me._button06.Text = "EDIT"
        '
        '_button07
        '
        Me._button07.Location = New System.Drawing.Point(243, 159)
        Me._button07.Name = "_button07"
        Me._button07.Size = New System.Drawing.Size(80, 29)
        Me._button07.TabIndex = 17
        Me._button07.Text = "EDIT"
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
        '_groupBox08
        '
        Me._groupBox08.BackColor = System.Drawing.Color.White
        Me._groupBox08.Controls.Add(Me._checkBox31)
        Me._groupBox08.Controls.Add(Me._checkBox32)
        Me._groupBox08.Location = New System.Drawing.Point(852, 491)
        Me._groupBox08.Name = "_groupBox08"
        Me._groupBox08.Size = New System.Drawing.Size(330, 60)
        Me._groupBox08.TabIndex = 137
        Me._groupBox08.Text = "SMS ALARM"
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
        '_groupBox09
        '
        Me._groupBox09.BackColor = System.Drawing.Color.White
        Me._groupBox09.Controls.Add(Me._radioButton01)
        Me._groupBox09.Controls.Add(Me._radioButton02)
        Me._groupBox09.Location = New System.Drawing.Point(40, 519)
        Me._groupBox09.Name = "_groupBox09"
        Me._groupBox09.Size = New System.Drawing.Size(400, 60)
        Me._groupBox09.TabIndex = 71
        Me._groupBox09.Text = "Mode Dummy"
        '
        '_radioButton01
        '
        Me._radioButton01.Location = New System.Drawing.Point(24, 24)
        Me._radioButton01.Name = "_radioButton01"
        Me._radioButton01.Size = New System.Drawing.Size(80, 20)
        Me._radioButton01.TabIndex = 73
        Me._radioButton01.Text = "Tidak"
        '
        '_radioButton02
        '
        Me._radioButton02.Location = New System.Drawing.Point(111, 24)
        Me._radioButton02.Name = "_radioButton02"
        Me._radioButton02.Size = New System.Drawing.Size(80, 20)
        Me._radioButton02.TabIndex = 72
        Me._radioButton02.Text = "Ya"
        '
        '_groupBox10
        '
        Me._groupBox10.BackColor = System.Drawing.Color.White
        Me._groupBox10.Controls.Add(Me._textBox07)
        Me._groupBox10.Controls.Add(Me._textBox08)
        Me._groupBox10.Controls.Add(Me._textBox09)
        Me._groupBox10.Controls.Add(Me._label15)
        Me._groupBox10.Controls.Add(Me._label16)
        Me._groupBox10.Controls.Add(Me._label17)
        Me._groupBox10.Location = New System.Drawing.Point(40, 40)
        Me._groupBox10.Name = "_groupBox10"
        Me._groupBox10.Size = New System.Drawing.Size(400, 129)
        Me._groupBox10.TabIndex = 87
        Me._groupBox10.Text = "  Setup Database Password    "
        '
        '_textBox07
        '
        Me._textBox07.Location = New System.Drawing.Point(130, 56)
        Me._textBox07.Name = "_textBox07"
        Me._textBox07.Size = New System.Drawing.Size(233, 23)
        Me._textBox07.TabIndex = 92
        '
        '_textBox08
        '
        Me._textBox08.Location = New System.Drawing.Point(130, 85)
        Me._textBox08.Name = "_textBox08"
        Me._textBox08.Size = New System.Drawing.Size(233, 23)
        Me._textBox08.TabIndex = 91
        '
        '_textBox09
        '
        Me._textBox09.Location = New System.Drawing.Point(130, 27)
        Me._textBox09.Name = "_textBox09"
        Me._textBox09.Size = New System.Drawing.Size(233, 23)
        Me._textBox09.TabIndex = 90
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
        '_groupBox11
        '
        Me._groupBox11.BackColor = System.Drawing.Color.White
        Me._groupBox11.Controls.Add(Me._label18)
        Me._groupBox11.Controls.Add(Me._textBox10)
        Me._groupBox11.Controls.Add(Me._label19)
        Me._groupBox11.Controls.Add(Me._comboBox06)
        Me._groupBox11.Controls.Add(Me._label20)
        Me._groupBox11.Controls.Add(Me._textBox11)
        Me._groupBox11.Controls.Add(Me._label21)
        Me._groupBox11.Controls.Add(Me._label22)
        Me._groupBox11.Controls.Add(Me._comboBox07)
        Me._groupBox11.Controls.Add(Me._comboBox08)
        Me._groupBox11.Controls.Add(Me._textBox12)
        Me._groupBox11.Controls.Add(Me._button08)
        Me._groupBox11.Controls.Add(Me._button09)
        Me._groupBox11.Controls.Add(Me._comboBox09)
        Me._groupBox11.Controls.Add(Me._comboBox10)
        Me._groupBox11.Controls.Add(Me._comboBox11)
        Me._groupBox11.Controls.Add(Me._button10)
        Me._groupBox11.Controls.Add(Me._label23)
        Me._groupBox11.Controls.Add(Me._label24)
        Me._groupBox11.Controls.Add(Me._label25)
        Me._groupBox11.Controls.Add(Me._label26)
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
        '_comboBox06
        '
        Me._comboBox06.Location = New System.Drawing.Point(130, 164)
        Me._comboBox06.Name = "_comboBox06"
        Me._comboBox06.Size = New System.Drawing.Size(137, 23)
        Me._comboBox06.TabIndex = 19
        Me._comboBox06.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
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
        '_comboBox07
        '
        Me._comboBox07.Location = New System.Drawing.Point(130, 131)
        Me._comboBox07.Name = "_comboBox07"
        Me._comboBox07.Size = New System.Drawing.Size(137, 23)
        Me._comboBox07.TabIndex = 14
        Me._comboBox07.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        '_comboBox08
        '
        Me._comboBox08.Location = New System.Drawing.Point(130, 197)
        Me._comboBox08.Name = "_comboBox08"
        Me._comboBox08.Size = New System.Drawing.Size(137, 23)
        Me._comboBox08.TabIndex = 13
        Me._comboBox08.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        '_textBox12
        '
        Me._textBox12.Location = New System.Drawing.Point(130, 263)
        Me._textBox12.Name = "_textBox12"
        Me._textBox12.Size = New System.Drawing.Size(225, 23)
        Me._textBox12.TabIndex = 7
        '
        '_button08
        '
        Me._button08.Location = New System.Drawing.Point(305, 62)
        Me._button08.Name = "_button08"
        Me._button08.Size = New System.Drawing.Size(80, 29)
        Me._button08.TabIndex = 6
        Me._button08.Text = "EDIT"
        '
        '_button09
        '
        Me._button09.Location = New System.Drawing.Point(305, 296)
        Me._button09.Name = "_button09"
        Me._button09.Size = New System.Drawing.Size(80, 29)
        Me._button09.TabIndex = 5
        Me._button09.Text = "EDIT"
        '
        '_comboBox09
        '
        Me._comboBox09.Location = New System.Drawing.Point(115, 29)
        Me._comboBox09.Name = "_comboBox09"
        Me._comboBox09.Size = New System.Drawing.Size(175, 23)
        Me._comboBox09.TabIndex = 4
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
        Me.ContentPanel = New System.Windows.Forms.Panel
        Me.SaveButton = New System.Windows.Forms.Button
        Me.CancelButton = New System.Windows.Forms.Button
        Me.ResetButton = New System.Windows.Forms.Button
        Me.EnableCheckBox = New System.Windows.Forms.CheckBox
        Me.OptionsGroup = New System.Windows.Forms.GroupBox
        Me.AutoSaveCheckBox = New System.Windows.Forms.CheckBox
        Me.ShowHiddenCheckBox = New System.Windows.Forms.CheckBox
        Me.CompactViewCheckBox = New System.Windows.Forms.CheckBox
        Me.ShowTipsCheckBox = New System.Windows.Forms.CheckBox
        Me.LogChangesCheckBox = New System.Windows.Forms.CheckBox
        Me.AllowRemoteCheckBox = New System.Windows.Forms.CheckBox
        Me.NotifyUserCheckBox = New System.Windows.Forms.CheckBox
        Me.AdvancedGroup = New System.Windows.Forms.GroupBox
        Me.RetryOnFailCheckBox = New System.Windows.Forms.CheckBox
        Me.VerboseLogCheckBox = New System.Windows.Forms.CheckBox
        Me.CompressCheckBox = New System.Windows.Forms.CheckBox
        Me.BackupCheckBox = New System.Windows.Forms.CheckBox
        Me.CacheCheckBox = New System.Windows.Forms.CheckBox
        Me.ArchiveCheckBox = New System.Windows.Forms.CheckBox
        Me.PreviewCheckBox = New System.Windows.Forms.CheckBox
        Me.SyncCheckBox = New System.Windows.Forms.CheckBox
        Me.ValidateCheckBox = New System.Windows.Forms.CheckBox
        Me.IndexCheckBox = New System.Windows.Forms.CheckBox
        Me.TrackCheckBox = New System.Windows.Forms.CheckBox
        Me.ThemeCheckBox = New System.Windows.Forms.CheckBox
        Me.ThemeGroup = New System.Windows.Forms.GroupBox
        Me.HighContrastCheckBox = New System.Windows.Forms.CheckBox
        Me.ReadOnlyCheckBox = New System.Windows.Forms.CheckBox
        Me.StartupCheckBox = New System.Windows.Forms.CheckBox
        Me.MinimizeCheckBox = New System.Windows.Forms.CheckBox
        Me.LayoutGroup = New System.Windows.Forms.GroupBox
        Me.GridCheckBox = New System.Windows.Forms.CheckBox
        Me.SnapCheckBox = New System.Windows.Forms.CheckBox
        Me.WrapCheckBox = New System.Windows.Forms.CheckBox
        Me.FilterGroup = New System.Windows.Forms.GroupBox
        Me.FilterCaseCheckBox = New System.Windows.Forms.CheckBox
        Me.FilterRegexCheckBox = New System.Windows.Forms.CheckBox
        Me.FilterInvertCheckBox = New System.Windows.Forms.CheckBox
        Me.ExportGroup = New System.Windows.Forms.GroupBox
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.PathTextBox = New System.Windows.Forms.TextBox
        Me.FilterTextBox = New System.Windows.Forms.TextBox
        Me.NoteTextBox = New System.Windows.Forms.TextBox
        Me.SizeTextBox = New System.Windows.Forms.TextBox
        Me.NameLabel = New System.Windows.Forms.Label
        Me.PathLabel = New System.Windows.Forms.Label
        Me.FilterLabel = New System.Windows.Forms.Label
        Me.NoteLabel = New System.Windows.Forms.Label
        Me.SizeLabel = New System.Windows.Forms.Label
        Me.ActionsGroup = New System.Windows.Forms.GroupBox
        Me.ModeComboBox = New System.Windows.Forms.ComboBox
        Me.SortComboBox = New System.Windows.Forms.ComboBox
        Me.FormatComboBox = New System.Windows.Forms.ComboBox
        Me.EncodingComboBox = New System.Windows.Forms.ComboBox
        Me.LanguageComboBox = New System.Windows.Forms.ComboBox
        Me.ApplyButton = New System.Windows.Forms.Button
        Me.HelpButton = New System.Windows.Forms.Button
        Me.ContentPanel.SuspendLayout()
        Me.OptionsGroup.SuspendLayout()
        Me.AdvancedGroup.SuspendLayout()
        Me.ThemeGroup.SuspendLayout()
        Me.LayoutGroup.SuspendLayout()
        Me.FilterGroup.SuspendLayout()
        Me.ExportGroup.SuspendLayout()
        Me.ActionsGroup.SuspendLayout()
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.ContentPanel.Controls.Add(Me.SaveButton)
        Me.ContentPanel.Controls.Add(Me.CancelButton)
        Me.ContentPanel.Controls.Add(Me.ResetButton)
        Me.ContentPanel.Controls.Add(Me.EnableCheckBox)
        Me.ContentPanel.Location = New System.Drawing.Point(0, 1253)
        Me.ContentPanel.Name = "ContentPanel"
        Me.ContentPanel.Size = New System.Drawing.Size(1234, 69)
        Me.ContentPanel.TabIndex = 92
        '
        'SaveButton
        '
        Me.SaveButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.SaveButton.Location = New System.Drawing.Point(322, 10)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(150, 46)
        Me.SaveButton.TabIndex = 123
        Me.SaveButton.Text = "BATAL"
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.CancelButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.CancelButton.Location = New System.Drawing.Point(10, 10)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(150, 46)
        Me.CancelButton.TabIndex = 68
        Me.CancelButton.Text = "SETUP"
        '
        'ResetButton
        '
        Me.ResetButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.ResetButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ResetButton.Location = New System.Drawing.Point(166, 10)
        Me.ResetButton.Name = "ResetButton"
        Me.ResetButton.Size = New System.Drawing.Size(150, 46)
        Me.ResetButton.TabIndex = 67
        Me.ResetButton.Text = "SIMPAN"
        '
        'EnableCheckBox
        '
        Me.EnableCheckBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.EnableCheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.EnableCheckBox.Location = New System.Drawing.Point(716, 25)
        Me.EnableCheckBox.Name = "EnableCheckBox"
        Me.EnableCheckBox.Size = New System.Drawing.Size(145, 29)
        Me.EnableCheckBox.TabIndex = 65
        Me.EnableCheckBox.Text = "Program Komunikasi"
        '
        'OptionsGroup
        '
        Me.OptionsGroup.BackColor = System.Drawing.Color.White
        Me.OptionsGroup.Controls.Add(Me.AutoSaveCheckBox)
        Me.OptionsGroup.Controls.Add(Me.ShowHiddenCheckBox)
        Me.OptionsGroup.Controls.Add(Me.CompactViewCheckBox)
        Me.OptionsGroup.Controls.Add(Me.ShowTipsCheckBox)
        Me.OptionsGroup.Controls.Add(Me.LogChangesCheckBox)
        Me.OptionsGroup.Controls.Add(Me.AllowRemoteCheckBox)
        Me.OptionsGroup.Controls.Add(Me.NotifyUserCheckBox)
        Me.OptionsGroup.Location = New System.Drawing.Point(446, 847)
        Me.OptionsGroup.Name = "OptionsGroup"
        Me.OptionsGroup.Size = New System.Drawing.Size(400, 104)
        Me.OptionsGroup.TabIndex = 134
        Me.OptionsGroup.Text = "Grafik Short"
        '
        'AutoSaveCheckBox
        '
        Me.AutoSaveCheckBox.Location = New System.Drawing.Point(16, 32)
        Me.AutoSaveCheckBox.Name = "AutoSaveCheckBox"
        Me.AutoSaveCheckBox.Size = New System.Drawing.Size(90, 27)
        Me.AutoSaveCheckBox.TabIndex = 51
        Me.AutoSaveCheckBox.Text = "IC SUM"
        '
        'ShowHiddenCheckBox
        '
        Me.ShowHiddenCheckBox.Location = New System.Drawing.Point(208, 30)
        Me.ShowHiddenCheckBox.Name = "ShowHiddenCheckBox"
        Me.ShowHiddenCheckBox.Size = New System.Drawing.Size(89, 23)
        Me.ShowHiddenCheckBox.TabIndex = 50
        Me.ShowHiddenCheckBox.Text = "PREC"
        '
        'CompactViewCheckBox
        '
        Me.CompactViewCheckBox.Location = New System.Drawing.Point(112, 32)
        Me.CompactViewCheckBox.Name = "CompactViewCheckBox"
        Me.CompactViewCheckBox.Size = New System.Drawing.Size(73, 23)
        Me.CompactViewCheckBox.TabIndex = 49
        Me.CompactViewCheckBox.Text = "TEMPERATUR"
        '
        'ShowTipsCheckBox
        '
        Me.ShowTipsCheckBox.Location = New System.Drawing.Point(16, 63)
        Me.ShowTipsCheckBox.Name = "ShowTipsCheckBox"
        Me.ShowTipsCheckBox.Size = New System.Drawing.Size(89, 23)
        Me.ShowTipsCheckBox.TabIndex = 48
        Me.ShowTipsCheckBox.Text = "MOISTURE"
        '
        'LogChangesCheckBox
        '
        Me.LogChangesCheckBox.Location = New System.Drawing.Point(304, 29)
        Me.LogChangesCheckBox.Name = "LogChangesCheckBox"
        Me.LogChangesCheckBox.Size = New System.Drawing.Size(73, 23)
        Me.LogChangesCheckBox.TabIndex = 47
        Me.LogChangesCheckBox.Text = "KETERANGAN"
        '
        'AllowRemoteCheckBox
        '
        Me.AllowRemoteCheckBox.Location = New System.Drawing.Point(208, 63)
        Me.AllowRemoteCheckBox.Name = "AllowRemoteCheckBox"
        Me.AllowRemoteCheckBox.Size = New System.Drawing.Size(65, 23)
        Me.AllowRemoteCheckBox.TabIndex = 46
        Me.AllowRemoteCheckBox.Text = "IC NI"
        '
        'NotifyUserCheckBox
        '
        Me.NotifyUserCheckBox.Location = New System.Drawing.Point(112, 63)
        Me.NotifyUserCheckBox.Name = "NotifyUserCheckBox"
        Me.NotifyUserCheckBox.Size = New System.Drawing.Size(81, 23)
        Me.NotifyUserCheckBox.TabIndex = 45
        Me.NotifyUserCheckBox.Text = "Hari"
        '
        'AdvancedGroup
        '
        Me.AdvancedGroup.BackColor = System.Drawing.Color.White
        Me.AdvancedGroup.Controls.Add(Me.RetryOnFailCheckBox)
        Me.AdvancedGroup.Controls.Add(Me.VerboseLogCheckBox)
        Me.AdvancedGroup.Controls.Add(Me.CompressCheckBox)
        Me.AdvancedGroup.Controls.Add(Me.BackupCheckBox)
        Me.AdvancedGroup.Controls.Add(Me.CacheCheckBox)
        Me.AdvancedGroup.Controls.Add(Me.ArchiveCheckBox)
        Me.AdvancedGroup.Controls.Add(Me.PreviewCheckBox)
        Me.AdvancedGroup.Controls.Add(Me.SyncCheckBox)
        Me.AdvancedGroup.Controls.Add(Me.ValidateCheckBox)
        Me.AdvancedGroup.Controls.Add(Me.IndexCheckBox)
        Me.AdvancedGroup.Controls.Add(Me.TrackCheckBox)
        Me.AdvancedGroup.Controls.Add(Me.ThemeCheckBox)
        Me.AdvancedGroup.Location = New System.Drawing.Point(446, 701)
        Me.AdvancedGroup.Name = "AdvancedGroup"
        Me.AdvancedGroup.Size = New System.Drawing.Size(400, 138)
        Me.AdvancedGroup.TabIndex = 133
        Me.AdvancedGroup.Text = "CHECKBOX LOKASI"
        '
        'RetryOnFailCheckBox
        '
        Me.RetryOnFailCheckBox.Location = New System.Drawing.Point(304, 32)
        Me.RetryOnFailCheckBox.Name = "RetryOnFailCheckBox"
        Me.RetryOnFailCheckBox.Size = New System.Drawing.Size(90, 27)
        Me.RetryOnFailCheckBox.TabIndex = 35
        Me.RetryOnFailCheckBox.Text = "JENIS LIMBAH"
        '
        'VerboseLogCheckBox
        '
        Me.VerboseLogCheckBox.Location = New System.Drawing.Point(16, 63)
        Me.VerboseLogCheckBox.Name = "VerboseLogCheckBox"
        Me.VerboseLogCheckBox.Size = New System.Drawing.Size(90, 27)
        Me.VerboseLogCheckBox.TabIndex = 43
        Me.VerboseLogCheckBox.Text = "BUKA TUTUP"
        '
        'CompressCheckBox
        '
        Me.CompressCheckBox.Location = New System.Drawing.Point(112, 96)
        Me.CompressCheckBox.Name = "CompressCheckBox"
        Me.CompressCheckBox.Size = New System.Drawing.Size(90, 27)
        Me.CompressCheckBox.TabIndex = 42
        Me.CompressCheckBox.Text = "MISTING"
        '
        'BackupCheckBox
        '
        Me.BackupCheckBox.Location = New System.Drawing.Point(112, 63)
        Me.BackupCheckBox.Name = "BackupCheckBox"
        Me.BackupCheckBox.Size = New System.Drawing.Size(90, 27)
        Me.BackupCheckBox.TabIndex = 41
        Me.BackupCheckBox.Text = "SUARA"
        '
        'CacheCheckBox
        '
        Me.CacheCheckBox.Location = New System.Drawing.Point(112, 32)
        Me.CacheCheckBox.Name = "CacheCheckBox"
        Me.CacheCheckBox.Size = New System.Drawing.Size(90, 27)
        Me.CacheCheckBox.TabIndex = 40
        Me.CacheCheckBox.Text = "LAMPU"
        '
        'ArchiveCheckBox
        '
        Me.ArchiveCheckBox.Location = New System.Drawing.Point(208, 96)
        Me.ArchiveCheckBox.Name = "ArchiveCheckBox"
        Me.ArchiveCheckBox.Size = New System.Drawing.Size(90, 27)
        Me.ArchiveCheckBox.TabIndex = 39
        Me.ArchiveCheckBox.Text = "JENIS KIPAS"
        '
        'PreviewCheckBox
        '
        Me.PreviewCheckBox.Location = New System.Drawing.Point(16, 96)
        Me.PreviewCheckBox.Name = "PreviewCheckBox"
        Me.PreviewCheckBox.Size = New System.Drawing.Size(90, 27)
        Me.PreviewCheckBox.TabIndex = 38
        Me.PreviewCheckBox.Text = "PEMANAS"
        '
        'SyncCheckBox
        '
        Me.SyncCheckBox.Location = New System.Drawing.Point(208, 32)
        Me.SyncCheckBox.Name = "SyncCheckBox"
        Me.SyncCheckBox.Size = New System.Drawing.Size(90, 27)
        Me.SyncCheckBox.TabIndex = 37
        Me.SyncCheckBox.Text = "CURTAIN"
        '
        'ValidateCheckBox
        '
        Me.ValidateCheckBox.Location = New System.Drawing.Point(208, 63)
        Me.ValidateCheckBox.Name = "ValidateCheckBox"
        Me.ValidateCheckBox.Size = New System.Drawing.Size(90, 27)
        Me.ValidateCheckBox.TabIndex = 36
        Me.ValidateCheckBox.Text = StringTable.GetString(-1176794085)
        '
        'IndexCheckBox
        '
        Me.IndexCheckBox.Location = New System.Drawing.Point(16, 32)
        Me.IndexCheckBox.Name = "IndexCheckBox"
        Me.IndexCheckBox.Size = New System.Drawing.Size(90, 27)
        Me.IndexCheckBox.TabIndex = 34
        Me.IndexCheckBox.Text = "LAMPU"
        '
        'TrackCheckBox
        '
        Me.TrackCheckBox.Location = New System.Drawing.Point(304, 63)
        Me.TrackCheckBox.Name = "TrackCheckBox"
        Me.TrackCheckBox.Size = New System.Drawing.Size(90, 27)
        Me.TrackCheckBox.TabIndex = 33
        Me.TrackCheckBox.Text = StringTable.GetString(-1176793646)
        '
        'ThemeCheckBox
        '
        Me.ThemeCheckBox.Location = New System.Drawing.Point(304, 96)
        Me.ThemeCheckBox.Name = "ThemeCheckBox"
        Me.ThemeCheckBox.Size = New System.Drawing.Size(90, 27)
        Me.ThemeCheckBox.TabIndex = 32
        Me.ThemeCheckBox.Text = "LIMBAH"
        '
        'ThemeGroup
        '
        Me.ThemeGroup.BackColor = System.Drawing.Color.White
        Me.ThemeGroup.Controls.Add(Me.HighContrastCheckBox)
        Me.ThemeGroup.Controls.Add(Me.ReadOnlyCheckBox)
        Me.ThemeGroup.Controls.Add(Me.StartupCheckBox)
        Me.ThemeGroup.Controls.Add(Me.MinimizeCheckBox)
        Me.ThemeGroup.Location = New System.Drawing.Point(446, 1108)
        Me.ThemeGroup.Name = "ThemeGroup"
        Me.ThemeGroup.Size = New System.Drawing.Size(400, 69)
        Me.ThemeGroup.TabIndex = 132
        Me.ThemeGroup.Text = "Grafik Update"
        '
        'HighContrastCheckBox
        '
        Me.HighContrastCheckBox.Location = New System.Drawing.Point(16, 28)
        Me.HighContrastCheckBox.Name = "HighContrastCheckBox"
        Me.HighContrastCheckBox.Size = New System.Drawing.Size(97, 20)
        Me.HighContrastCheckBox.TabIndex = 70
        Me.HighContrastCheckBox.Text = "Minimum"
        '
        'ReadOnlyCheckBox
        '
        Me.ReadOnlyCheckBox.Location = New System.Drawing.Point(116, 28)
        Me.ReadOnlyCheckBox.Name = "ReadOnlyCheckBox"
        Me.ReadOnlyCheckBox.Size = New System.Drawing.Size(89, 20)
        Me.ReadOnlyCheckBox.TabIndex = 69
        Me.ReadOnlyCheckBox.Text = "Maximum"
        '
        'StartupCheckBox
        '
        Me.StartupCheckBox.Location = New System.Drawing.Point(208, 28)
        Me.StartupCheckBox.Name = "StartupCheckBox"
        Me.StartupCheckBox.Size = New System.Drawing.Size(89, 20)
        Me.StartupCheckBox.TabIndex = 68
        Me.StartupCheckBox.Text = "Rata-Rata"
        '
        'MinimizeCheckBox
        '
        Me.MinimizeCheckBox.Location = New System.Drawing.Point(299, 28)
        Me.MinimizeCheckBox.Name = "MinimizeCheckBox"
        Me.MinimizeCheckBox.Size = New System.Drawing.Size(97, 20)
        Me.MinimizeCheckBox.TabIndex = 67
        Me.MinimizeCheckBox.Text = "Luwet"
        Me.MinimizeCheckBox.Visible = False
        '
        'LayoutGroup
        '
        Me.LayoutGroup.BackColor = System.Drawing.Color.White
        Me.LayoutGroup.Controls.Add(Me.GridCheckBox)
        Me.LayoutGroup.Controls.Add(Me.SnapCheckBox)
        Me.LayoutGroup.Controls.Add(Me.WrapCheckBox)
        Me.LayoutGroup.Location = New System.Drawing.Point(446, 1033)
        Me.LayoutGroup.Name = "LayoutGroup"
        Me.LayoutGroup.Size = New System.Drawing.Size(400, 69)
        Me.LayoutGroup.TabIndex = 131
        Me.LayoutGroup.Text = "Send Program"
        '
        'GridCheckBox
        '
        Me.GridCheckBox.Location = New System.Drawing.Point(16, 28)
        Me.GridCheckBox.Name = "GridCheckBox"
        Me.GridCheckBox.Size = New System.Drawing.Size(89, 20)
        Me.GridCheckBox.TabIndex = 59
        Me.GridCheckBox.Text = "Milisecond"
        '
        'SnapCheckBox
        '
        Me.SnapCheckBox.Location = New System.Drawing.Point(112, 28)
        Me.SnapCheckBox.Name = "SnapCheckBox"
        Me.SnapCheckBox.Size = New System.Drawing.Size(73, 20)
        Me.SnapCheckBox.TabIndex = 58
        Me.SnapCheckBox.Text = "Jam"
        '
        'WrapCheckBox
        '
        Me.WrapCheckBox.Location = New System.Drawing.Point(192, 28)
        Me.WrapCheckBox.Name = "WrapCheckBox"
        Me.WrapCheckBox.Size = New System.Drawing.Size(89, 20)
        Me.WrapCheckBox.TabIndex = 57
        Me.WrapCheckBox.Text = "Sinyal"
        '
        'FilterGroup
        '
        Me.FilterGroup.BackColor = System.Drawing.Color.White
        Me.FilterGroup.Controls.Add(Me.FilterCaseCheckBox)
        Me.FilterGroup.Controls.Add(Me.FilterRegexCheckBox)
        Me.FilterGroup.Controls.Add(Me.FilterInvertCheckBox)
        Me.FilterGroup.Location = New System.Drawing.Point(446, 957)
        Me.FilterGroup.Name = "FilterGroup"
        Me.FilterGroup.Size = New System.Drawing.Size(400, 69)
        Me.FilterGroup.TabIndex = 130
        Me.FilterGroup.Text = "Grafik Long"
        '
        'FilterCaseCheckBox
        '
        Me.FilterCaseCheckBox.Location = New System.Drawing.Point(16, 28)
        Me.FilterCaseCheckBox.Name = "FilterCaseCheckBox"
        Me.FilterCaseCheckBox.Size = New System.Drawing.Size(89, 20)
        Me.FilterCaseCheckBox.TabIndex = 55
        Me.FilterCaseCheckBox.Text = "Hari"
        '
        'FilterRegexCheckBox
        '
        Me.FilterRegexCheckBox.Location = New System.Drawing.Point(112, 28)
        Me.FilterRegexCheckBox.Name = "FilterRegexCheckBox"
        Me.FilterRegexCheckBox.Size = New System.Drawing.Size(73, 20)
        Me.FilterRegexCheckBox.TabIndex = 54
        Me.FilterRegexCheckBox.Text = "Bulan"
        '
        'FilterInvertCheckBox
        '
        Me.FilterInvertCheckBox.Location = New System.Drawing.Point(192, 28)
        Me.FilterInvertCheckBox.Name = "FilterInvertCheckBox"
        Me.FilterInvertCheckBox.Size = New System.Drawing.Size(89, 20)
        Me.FilterInvertCheckBox.TabIndex = 53
        Me.FilterInvertCheckBox.Text = "Minggu"
        '
        'ExportGroup
        '
        Me.ExportGroup.BackColor = System.Drawing.Color.White
        Me.ExportGroup.Controls.Add(Me.NameTextBox)
        Me.ExportGroup.Controls.Add(Me.PathTextBox)
        Me.ExportGroup.Controls.Add(Me.FilterTextBox)
        Me.ExportGroup.Controls.Add(Me.NoteTextBox)
        Me.ExportGroup.Controls.Add(Me.SizeTextBox)
        Me.ExportGroup.Controls.Add(Me.NameLabel)
        Me.ExportGroup.Controls.Add(Me.PathLabel)
        Me.ExportGroup.Controls.Add(Me.FilterLabel)
        Me.ExportGroup.Controls.Add(Me.NoteLabel)
        Me.ExportGroup.Controls.Add(Me.SizeLabel)
        Me.ExportGroup.Location = New System.Drawing.Point(852, 921)
        Me.ExportGroup.Name = "ExportGroup"
        Me.ExportGroup.Size = New System.Drawing.Size(330, 225)
        Me.ExportGroup.TabIndex = 136
        Me.ExportGroup.Text = "INPUT ALARM"
        '
        'NameTextBox
        '
        Me.NameTextBox.Location = New System.Drawing.Point(88, 43)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(209, 16)
        Me.NameTextBox.TabIndex = 10
        '
        'PathTextBox
        '
        Me.PathTextBox.Location = New System.Drawing.Point(88, 76)
        Me.PathTextBox.Name = "PathTextBox"
        Me.PathTextBox.Size = New System.Drawing.Size(209, 16)
        Me.PathTextBox.TabIndex = 9
        '
        'FilterTextBox
        '
        Me.FilterTextBox.Location = New System.Drawing.Point(88, 109)
        Me.FilterTextBox.Name = "FilterTextBox"
        Me.FilterTextBox.Size = New System.Drawing.Size(209, 16)
        Me.FilterTextBox.TabIndex = 8
        '
        'NoteTextBox
        '
        Me.NoteTextBox.Location = New System.Drawing.Point(88, 142)
        Me.NoteTextBox.Name = "NoteTextBox"
        Me.NoteTextBox.Size = New System.Drawing.Size(209, 16)
        Me.NoteTextBox.TabIndex = 7
        '
        'SizeTextBox
        '
        Me.SizeTextBox.Location = New System.Drawing.Point(88, 175)
        Me.SizeTextBox.Name = "SizeTextBox"
        Me.SizeTextBox.Size = New System.Drawing.Size(209, 16)
        Me.SizeTextBox.TabIndex = 6
        '
        'NameLabel
        '
        Me.NameLabel.Location = New System.Drawing.Point(17, 177)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(41, 23)
        Me.NameLabel.TabIndex = 15
        Me.NameLabel.Text = "TOP"
        '
        'PathLabel
        '
        Me.PathLabel.Location = New System.Drawing.Point(16, 78)
        Me.PathLabel.Name = "PathLabel"
        Me.PathLabel.Size = New System.Drawing.Size(57, 23)
        Me.PathLabel.TabIndex = 14
        Me.PathLabel.Text = "ALARM2"
        '
        'FilterLabel
        '
        Me.FilterLabel.Location = New System.Drawing.Point(16, 45)
        Me.FilterLabel.Name = "FilterLabel"
        Me.FilterLabel.Size = New System.Drawing.Size(65, 23)
        Me.FilterLabel.TabIndex = 13
        Me.FilterLabel.Text = "BOTTOM"
        '
        'NoteLabel
        '
        Me.NoteLabel.Location = New System.Drawing.Point(16, 144)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Size = New System.Drawing.Size(65, 23)
        Me.NoteLabel.TabIndex = 12
        Me.NoteLabel.Text = "ALARM1"
        '
        'SizeLabel
        '
        Me.SizeLabel.Location = New System.Drawing.Point(17, 111)
        Me.SizeLabel.Name = "SizeLabel"
        Me.SizeLabel.Size = New System.Drawing.Size(57, 23)
        Me.SizeLabel.TabIndex = 11
        Me.SizeLabel.Text = StringTable.GetString(-1176785819)
        '
        'ActionsGroup
        '
        Me.ActionsGroup.BackColor = System.Drawing.Color.White
        Me.ActionsGroup.Controls.Add(Me.ModeComboBox)
        Me.ActionsGroup.Controls.Add(Me.SortComboBox)
        Me.ActionsGroup.Controls.Add(Me.FormatComboBox)
        Me.ActionsGroup.Controls.Add(Me.EncodingComboBox)
        Me.ActionsGroup.Controls.Add(Me.LanguageComboBox)
        Me.ActionsGroup.Controls.Add(Me.ApplyButton)
        Me.ActionsGroup.Controls.Add(Me.HelpButton)
        Me.ActionsGroup.Location = New System.Drawing.Point(852, 701)
        Me.ActionsGroup.Name = "ActionsGroup"
        Me.ActionsGroup.Size = New System.Drawing.Size(330, 214)
        Me.ActionsGroup.TabIndex = 135
        Me.ActionsGroup.Text = "NAMA LOKASI OUTPUT"
        '
        'ModeComboBox
        '
        Me.ModeComboBox.Location = New System.Drawing.Point(88, 164)
        Me.ModeComboBox.Name = "ModeComboBox"
        Me.ModeComboBox.Size = New System.Drawing.Size(137, 23)
        Me.ModeComboBox.TabIndex = 25
        '
        'SortComboBox
        '
        Me.SortComboBox.Location = New System.Drawing.Point(88, 65)
        Me.SortComboBox.Name = "SortComboBox"
        Me.SortComboBox.Size = New System.Drawing.Size(137, 23)
        Me.SortComboBox.TabIndex = 24
        '
        'FormatComboBox
        '
        Me.FormatComboBox.Location = New System.Drawing.Point(88, 131)
        Me.FormatComboBox.Name = "FormatComboBox"
        Me.FormatComboBox.Size = New System.Drawing.Size(137, 23)
        Me.FormatComboBox.TabIndex = 23
        '
        'EncodingComboBox
        '
        Me.EncodingComboBox.Location = New System.Drawing.Point(88, 32)
        Me.EncodingComboBox.Name = "EncodingComboBox"
        Me.EncodingComboBox.Size = New System.Drawing.Size(137, 23)
        Me.EncodingComboBox.TabIndex = 22
        '
        'LanguageComboBox
        '
        Me.LanguageComboBox.Location = New System.Drawing.Point(88, 98)
        Me.LanguageComboBox.Name = "LanguageComboBox"
        Me.LanguageComboBox.Size = New System.Drawing.Size(137, 23)
        Me.LanguageComboBox.TabIndex = 21
        Me.LanguageComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'ApplyButton
        '
        Me.ApplyButton.Location = New System.Drawing.Point(243, 27)
        Me.ApplyButton.Name = "ApplyButton"
        Me.ApplyButton.Size = New System.Drawing.Size(80, 29)
        Me.ApplyButton.TabIndex = 20
        Me.ApplyButton.Text = "EDIT"
        '
        'HelpButton
        '
        Me.HelpButton.Location = New System.Drawing.Point(243, 61)
        Me.HelpButton.Name = "HelpButton"
        Me.HelpButton.Size = New System.Drawing.Size(80, 29)
        Me.HelpButton.TabIndex = 19
        Me.HelpButton.Text = "EDIT"
        '
        'CheckBoxValidationForm
        '
        Me.ClientSize = New System.Drawing.Size(1234, 661)
        Me.Controls.Add(Me._textBox01)
        Me.Controls.Add(Me._label01)
        Me.Controls.Add(Me._label02)
        Me.Controls.Add(Me._label03)
        Me.Controls.Add(Me._label04)
        Me.Controls.Add(Me._mainPanel)
        Me.Controls.Add(Me._groupBox01)
        Me.Controls.Add(Me._groupBox02)
        Me.Controls.Add(Me._groupBox03)
        Me.Controls.Add(Me._groupBox04)
        Me.Controls.Add(Me._groupBox05)
        Me.Controls.Add(Me._groupBox06)
        Me.Controls.Add(Me._groupBox07)
        Me.Controls.Add(Me._groupBox08)
        Me.Controls.Add(Me._groupBox09)
        Me.Controls.Add(Me._groupBox10)
        Me.Controls.Add(Me._groupBox11)
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(Me.OptionsGroup)
        Me.Controls.Add(Me.AdvancedGroup)
        Me.Controls.Add(Me.ThemeGroup)
        Me.Controls.Add(Me.LayoutGroup)
        Me.Controls.Add(Me.FilterGroup)
        Me.Controls.Add(Me.ExportGroup)
        Me.Controls.Add(Me.ActionsGroup)
        Me.AutoScroll = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "CheckBoxValidationForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CheckBoxValidationForm"
        Me._mainPanel.ResumeLayout(False)
        Me._groupBox01.ResumeLayout(False)
        Me._groupBox02.ResumeLayout(False)
        Me._groupBox03.ResumeLayout(False)
        Me._groupBox04.ResumeLayout(False)
        Me._groupBox05.ResumeLayout(False)
        Me._groupBox06.ResumeLayout(False)
        Me._groupBox07.ResumeLayout(False)
        Me._groupBox08.ResumeLayout(False)
        Me._groupBox09.ResumeLayout(False)
        Me._groupBox10.ResumeLayout(False)
        Me._groupBox11.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        Me.OptionsGroup.ResumeLayout(False)
        Me.AdvancedGroup.ResumeLayout(False)
        Me.ThemeGroup.ResumeLayout(False)
        Me.LayoutGroup.ResumeLayout(False)
        Me.FilterGroup.ResumeLayout(False)
        Me.ExportGroup.ResumeLayout(False)
        Me.ActionsGroup.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
