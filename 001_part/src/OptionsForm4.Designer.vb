Partial Friend NotInheritable Class OptionsForm4
    Inherits System.Windows.Forms.Form

    Friend WithEvents ButtonPanel As Panel
    Friend WithEvents DiscardButton As Button
    Public WithEvents ConnectButton As Button
    Public WithEvents CloseButton As Button
    Public WithEvents SchemaOption1 As CheckBox
    Public WithEvents SchemaGroup As GroupBox
    Public WithEvents SchemaOption2 As CheckBox
    Public WithEvents SchemaOption3 As CheckBox
    Public WithEvents SchemaOption4 As CheckBox
    Public WithEvents SchemaOption5 As CheckBox
    Public WithEvents SchemaOption6 As CheckBox
    Public WithEvents SchemaOption7 As CheckBox
    Public WithEvents SchemaOption8 As CheckBox
    Public WithEvents DataGroup As GroupBox
    Public WithEvents DataOption1 As CheckBox
    Public WithEvents DataOption2 As CheckBox
    Public WithEvents DataOption3 As CheckBox
    Public WithEvents DataOption4 As CheckBox
    Public WithEvents DataOption5 As CheckBox
    Public WithEvents DataOption6 As CheckBox
    Public WithEvents DataOption7 As CheckBox
    Public WithEvents ViewOption1 As CheckBox
    Public WithEvents ViewOption2 As CheckBox
    Public WithEvents ViewOption3 As CheckBox
    Public WithEvents ViewOption4 As CheckBox
    Public WithEvents ViewOption5 As CheckBox
    Public WithEvents ViewGroup As GroupBox
    Public WithEvents ViewOption6 As CheckBox
    Public WithEvents ViewOption7 As CheckBox
    Public WithEvents ViewOption8 As CheckBox
    Public WithEvents ViewOption9 As CheckBox
    Public WithEvents ExportGroup As GroupBox
    Public WithEvents ExportOption1 As CheckBox
    Public WithEvents ExportOption2 As CheckBox
    Public WithEvents ExportOption3 As CheckBox
    Public WithEvents FormatGroup As GroupBox
    Public WithEvents FormatOption1 As CheckBox
    Public WithEvents FormatOption2 As CheckBox
    Public WithEvents FormatOption3 As CheckBox
    Public WithEvents ParameterGroup As GroupBox
    Public WithEvents ParameterTextBox1 As TextBox
    Public WithEvents ParameterTextBox2 As TextBox
    Public WithEvents ParameterTextBox3 As TextBox
    Public WithEvents ParameterTextBox4 As TextBox
    Public WithEvents ParameterTextBox5 As TextBox
    Public WithEvents ParameterLabel1 As Label
    Public WithEvents ParameterLabel2 As Label
    Public WithEvents ParameterLabel3 As Label
    Public WithEvents ParameterLabel4 As Label
    Public WithEvents ParameterLabel5 As Label
    Public WithEvents ProviderGroup As GroupBox
    Public WithEvents ProviderComboBox As ComboBox
    Public WithEvents DatabaseComboBox As ComboBox
    Public WithEvents TableComboBox As ComboBox
    Public WithEvents ColumnComboBox As ComboBox
    Public WithEvents OrderComboBox As ComboBox
    Public WithEvents BrowseDataButton As Button
    Public WithEvents SaveButton As Button

    ''' <summary>Where BrowseDataButton_Click shows the chosen data file.</summary>
    Public WithEvents DataFileTextBox As TextBox
    ''' <summary>The combo box that ThemeComboBox_SelectedIndexChanged copies into ParameterTextBox5.</summary>
    Public WithEvents ThemeComboBox As ComboBox

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.FileOpenDialog = New System.Windows.Forms.OpenFileDialog
        Me.ButtonPanel = New System.Windows.Forms.Panel
        Me.DiscardButton = New System.Windows.Forms.Button
        Me.ConnectButton = New System.Windows.Forms.Button
        Me.CloseButton = New System.Windows.Forms.Button
        Me.SchemaOption1 = New System.Windows.Forms.CheckBox
        Me.SchemaGroup = New System.Windows.Forms.GroupBox
        Me.SchemaOption2 = New System.Windows.Forms.CheckBox
        Me.SchemaOption3 = New System.Windows.Forms.CheckBox
        Me.SchemaOption4 = New System.Windows.Forms.CheckBox
        Me.SchemaOption5 = New System.Windows.Forms.CheckBox
        Me.SchemaOption6 = New System.Windows.Forms.CheckBox
        Me.SchemaOption7 = New System.Windows.Forms.CheckBox
        Me.SchemaOption8 = New System.Windows.Forms.CheckBox
        Me.DataGroup = New System.Windows.Forms.GroupBox
        Me.DataOption1 = New System.Windows.Forms.CheckBox
        Me.DataOption2 = New System.Windows.Forms.CheckBox
        Me.DataOption3 = New System.Windows.Forms.CheckBox
        Me.DataOption4 = New System.Windows.Forms.CheckBox
        Me.DataOption5 = New System.Windows.Forms.CheckBox
        Me.DataOption6 = New System.Windows.Forms.CheckBox
        Me.DataOption7 = New System.Windows.Forms.CheckBox
        Me.ViewOption1 = New System.Windows.Forms.CheckBox
        Me.ViewOption2 = New System.Windows.Forms.CheckBox
        Me.ViewOption3 = New System.Windows.Forms.CheckBox
        Me.ViewOption4 = New System.Windows.Forms.CheckBox
        Me.ViewOption5 = New System.Windows.Forms.CheckBox
        Me.ViewGroup = New System.Windows.Forms.GroupBox
        Me.ViewOption6 = New System.Windows.Forms.CheckBox
        Me.ViewOption7 = New System.Windows.Forms.CheckBox
        Me.ViewOption8 = New System.Windows.Forms.CheckBox
        Me.ViewOption9 = New System.Windows.Forms.CheckBox
        Me.ExportGroup = New System.Windows.Forms.GroupBox
        Me.ExportOption1 = New System.Windows.Forms.CheckBox
        Me.ExportOption2 = New System.Windows.Forms.CheckBox
        Me.ExportOption3 = New System.Windows.Forms.CheckBox
        Me.FormatGroup = New System.Windows.Forms.GroupBox
        Me.FormatOption1 = New System.Windows.Forms.CheckBox
        Me.FormatOption2 = New System.Windows.Forms.CheckBox
        Me.FormatOption3 = New System.Windows.Forms.CheckBox
        Me.ParameterGroup = New System.Windows.Forms.GroupBox
        Me.ParameterTextBox1 = New System.Windows.Forms.TextBox
        Me.ParameterTextBox2 = New System.Windows.Forms.TextBox
        Me.ParameterTextBox3 = New System.Windows.Forms.TextBox
        Me.ParameterTextBox4 = New System.Windows.Forms.TextBox
        Me.ParameterTextBox5 = New System.Windows.Forms.TextBox
        Me.ParameterLabel1 = New System.Windows.Forms.Label
        Me.ParameterLabel2 = New System.Windows.Forms.Label
        Me.ParameterLabel3 = New System.Windows.Forms.Label
        Me.ParameterLabel4 = New System.Windows.Forms.Label
        Me.ParameterLabel5 = New System.Windows.Forms.Label
        Me.ProviderGroup = New System.Windows.Forms.GroupBox
        Me.ProviderComboBox = New System.Windows.Forms.ComboBox
        Me.DatabaseComboBox = New System.Windows.Forms.ComboBox
        Me.TableComboBox = New System.Windows.Forms.ComboBox
        Me.ColumnComboBox = New System.Windows.Forms.ComboBox
        Me.OrderComboBox = New System.Windows.Forms.ComboBox
        Me.BrowseDataButton = New System.Windows.Forms.Button
        Me.SaveButton = New System.Windows.Forms.Button
        Me.DataFileTextBox = New System.Windows.Forms.TextBox
        Me.ThemeComboBox = New System.Windows.Forms.ComboBox
        Me.ButtonPanel.SuspendLayout()
        Me.SchemaGroup.SuspendLayout()
        Me.DataGroup.SuspendLayout()
        Me.ViewGroup.SuspendLayout()
        Me.ExportGroup.SuspendLayout()
        Me.FormatGroup.SuspendLayout()
        Me.ParameterGroup.SuspendLayout()
        Me.ProviderGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonPanel
        '
        Me.ButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.ButtonPanel.Controls.Add(Me.DiscardButton)
        Me.ButtonPanel.Controls.Add(Me.ConnectButton)
        Me.ButtonPanel.Controls.Add(Me.CloseButton)
        Me.ButtonPanel.Controls.Add(Me.SchemaOption1)
        Me.ButtonPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonPanel.Location = New System.Drawing.Point(0, 592)
        Me.ButtonPanel.Name = "ButtonPanel"
        Me.ButtonPanel.Size = New System.Drawing.Size(1234, 69)
        Me.ButtonPanel.TabIndex = 92
        '
        'DiscardButton
        '
        Me.DiscardButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.DiscardButton.Location = New System.Drawing.Point(322, 10)
        Me.DiscardButton.Name = "DiscardButton"
        Me.DiscardButton.Size = New System.Drawing.Size(150, 46)
        Me.DiscardButton.TabIndex = 123
        Me.DiscardButton.Text = "BATAL"
        '
        'ConnectButton
        '
        Me.ConnectButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.ConnectButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ConnectButton.Location = New System.Drawing.Point(10, 10)
        Me.ConnectButton.Name = "ConnectButton"
        Me.ConnectButton.Size = New System.Drawing.Size(150, 46)
        Me.ConnectButton.TabIndex = 68
        Me.ConnectButton.Text = "SETUP"
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.CloseButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.CloseButton.Location = New System.Drawing.Point(166, 10)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(150, 46)
        Me.CloseButton.TabIndex = 67
        Me.CloseButton.Text = "SIMPAN"
        '
        'SchemaOption1
        '
        Me.SchemaOption1.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.SchemaOption1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.SchemaOption1.Location = New System.Drawing.Point(716, 25)
        Me.SchemaOption1.Name = "SchemaOption1"
        Me.SchemaOption1.Size = New System.Drawing.Size(145, 29)
        Me.SchemaOption1.TabIndex = 65
        Me.SchemaOption1.Text = "Program Komunikasi"
        '
        'SchemaGroup
        '
        Me.SchemaGroup.BackColor = System.Drawing.Color.White
        Me.SchemaGroup.Controls.Add(Me.SchemaOption2)
        Me.SchemaGroup.Controls.Add(Me.SchemaOption3)
        Me.SchemaGroup.Controls.Add(Me.SchemaOption4)
        Me.SchemaGroup.Controls.Add(Me.SchemaOption5)
        Me.SchemaGroup.Controls.Add(Me.SchemaOption6)
        Me.SchemaGroup.Controls.Add(Me.SchemaOption7)
        Me.SchemaGroup.Controls.Add(Me.SchemaOption8)
        Me.SchemaGroup.Location = New System.Drawing.Point(446, 186)
        Me.SchemaGroup.Name = "SchemaGroup"
        Me.SchemaGroup.Size = New System.Drawing.Size(400, 104)
        Me.SchemaGroup.TabIndex = 134
        Me.SchemaGroup.Text = "Grafik Short"
        '
        'SchemaOption2
        '
        Me.SchemaOption2.Location = New System.Drawing.Point(16, 32)
        Me.SchemaOption2.Name = "SchemaOption2"
        Me.SchemaOption2.Size = New System.Drawing.Size(90, 27)
        Me.SchemaOption2.TabIndex = 51
        Me.SchemaOption2.Text = "IC SUM"
        '
        'SchemaOption3
        '
        Me.SchemaOption3.Location = New System.Drawing.Point(208, 30)
        Me.SchemaOption3.Name = "SchemaOption3"
        Me.SchemaOption3.Size = New System.Drawing.Size(89, 23)
        Me.SchemaOption3.TabIndex = 50
        Me.SchemaOption3.Text = "PREC"
        '
        'SchemaOption4
        '
        Me.SchemaOption4.Location = New System.Drawing.Point(112, 32)
        Me.SchemaOption4.Name = "SchemaOption4"
        Me.SchemaOption4.Size = New System.Drawing.Size(73, 23)
        Me.SchemaOption4.TabIndex = 49
        Me.SchemaOption4.Text = "TEMPERATUR"
        '
        'SchemaOption5
        '
        Me.SchemaOption5.Location = New System.Drawing.Point(16, 63)
        Me.SchemaOption5.Name = "SchemaOption5"
        Me.SchemaOption5.Size = New System.Drawing.Size(89, 23)
        Me.SchemaOption5.TabIndex = 48
        Me.SchemaOption5.Text = "MOISTURE"
        '
        'SchemaOption6
        '
        Me.SchemaOption6.Location = New System.Drawing.Point(304, 29)
        Me.SchemaOption6.Name = "SchemaOption6"
        Me.SchemaOption6.Size = New System.Drawing.Size(73, 23)
        Me.SchemaOption6.TabIndex = 47
        Me.SchemaOption6.Text = "KETERANGAN"
        '
        'SchemaOption7
        '
        Me.SchemaOption7.Location = New System.Drawing.Point(208, 63)
        Me.SchemaOption7.Name = "SchemaOption7"
        Me.SchemaOption7.Size = New System.Drawing.Size(65, 23)
        Me.SchemaOption7.TabIndex = 46
        Me.SchemaOption7.Text = "IC NI"
        '
        'SchemaOption8
        '
        Me.SchemaOption8.Location = New System.Drawing.Point(112, 63)
        Me.SchemaOption8.Name = "SchemaOption8"
        Me.SchemaOption8.Size = New System.Drawing.Size(81, 23)
        Me.SchemaOption8.TabIndex = 45
        Me.SchemaOption8.Text = "Hari"
        '
        'DataGroup
        '
        Me.DataGroup.BackColor = System.Drawing.Color.White
        Me.DataGroup.Controls.Add(Me.DataOption1)
        Me.DataGroup.Controls.Add(Me.DataOption2)
        Me.DataGroup.Controls.Add(Me.DataOption3)
        Me.DataGroup.Controls.Add(Me.DataOption4)
        Me.DataGroup.Controls.Add(Me.DataOption5)
        Me.DataGroup.Controls.Add(Me.DataOption6)
        Me.DataGroup.Controls.Add(Me.DataOption7)
        Me.DataGroup.Controls.Add(Me.ViewOption1)
        Me.DataGroup.Controls.Add(Me.ViewOption2)
        Me.DataGroup.Controls.Add(Me.ViewOption3)
        Me.DataGroup.Controls.Add(Me.ViewOption4)
        Me.DataGroup.Controls.Add(Me.ViewOption5)
        Me.DataGroup.Location = New System.Drawing.Point(446, 40)
        Me.DataGroup.Name = "DataGroup"
        Me.DataGroup.Size = New System.Drawing.Size(400, 138)
        Me.DataGroup.TabIndex = 133
        Me.DataGroup.Text = "CHECKBOX LOKASI"
        '
        'DataOption1
        '
        Me.DataOption1.Location = New System.Drawing.Point(304, 32)
        Me.DataOption1.Name = "DataOption1"
        Me.DataOption1.Size = New System.Drawing.Size(90, 27)
        Me.DataOption1.TabIndex = 35
        Me.DataOption1.Text = "JENIS LIMBAH"
        '
        'DataOption2
        '
        Me.DataOption2.Location = New System.Drawing.Point(16, 63)
        Me.DataOption2.Name = "DataOption2"
        Me.DataOption2.Size = New System.Drawing.Size(90, 27)
        Me.DataOption2.TabIndex = 43
        Me.DataOption2.Text = "BUKA TUTUP"
        '
        'DataOption3
        '
        Me.DataOption3.Location = New System.Drawing.Point(112, 96)
        Me.DataOption3.Name = "DataOption3"
        Me.DataOption3.Size = New System.Drawing.Size(90, 27)
        Me.DataOption3.TabIndex = 42
        Me.DataOption3.Text = "MISTING"
        '
        'DataOption4
        '
        Me.DataOption4.Location = New System.Drawing.Point(112, 63)
        Me.DataOption4.Name = "DataOption4"
        Me.DataOption4.Size = New System.Drawing.Size(90, 27)
        Me.DataOption4.TabIndex = 41
        Me.DataOption4.Text = "SUARA"
        '
        'DataOption5
        '
        Me.DataOption5.Location = New System.Drawing.Point(112, 32)
        Me.DataOption5.Name = "DataOption5"
        Me.DataOption5.Size = New System.Drawing.Size(90, 27)
        Me.DataOption5.TabIndex = 40
        Me.DataOption5.Text = "LAMPU"
        '
        'DataOption6
        '
        Me.DataOption6.Location = New System.Drawing.Point(208, 96)
        Me.DataOption6.Name = "DataOption6"
        Me.DataOption6.Size = New System.Drawing.Size(90, 27)
        Me.DataOption6.TabIndex = 39
        Me.DataOption6.Text = "JENIS KIPAS"
        '
        'DataOption7
        '
        Me.DataOption7.Location = New System.Drawing.Point(16, 96)
        Me.DataOption7.Name = "DataOption7"
        Me.DataOption7.Size = New System.Drawing.Size(90, 27)
        Me.DataOption7.TabIndex = 38
        Me.DataOption7.Text = "PEMANAS"
        '
        'ViewOption1
        '
        Me.ViewOption1.Location = New System.Drawing.Point(208, 32)
        Me.ViewOption1.Name = "ViewOption1"
        Me.ViewOption1.Size = New System.Drawing.Size(90, 27)
        Me.ViewOption1.TabIndex = 37
        Me.ViewOption1.Text = "CURTAIN"
        '
        'ViewOption2
        '
        Me.ViewOption2.Location = New System.Drawing.Point(208, 63)
        Me.ViewOption2.Name = "ViewOption2"
        Me.ViewOption2.Size = New System.Drawing.Size(90, 27)
        Me.ViewOption2.TabIndex = 36
        Me.ViewOption2.Text = StringTable.GetString(-1176794085)
        '
        'ViewOption3
        '
        Me.ViewOption3.Location = New System.Drawing.Point(16, 32)
        Me.ViewOption3.Name = "ViewOption3"
        Me.ViewOption3.Size = New System.Drawing.Size(90, 27)
        Me.ViewOption3.TabIndex = 34
        Me.ViewOption3.Text = "LAMPU"
        '
        'ViewOption4
        '
        Me.ViewOption4.Location = New System.Drawing.Point(304, 63)
        Me.ViewOption4.Name = "ViewOption4"
        Me.ViewOption4.Size = New System.Drawing.Size(90, 27)
        Me.ViewOption4.TabIndex = 33
        Me.ViewOption4.Text = StringTable.GetString(-1176793646)
        '
        'ViewOption5
        '
        Me.ViewOption5.Location = New System.Drawing.Point(304, 96)
        Me.ViewOption5.Name = "ViewOption5"
        Me.ViewOption5.Size = New System.Drawing.Size(90, 27)
        Me.ViewOption5.TabIndex = 32
        Me.ViewOption5.Text = "LIMBAH"
        '
        'ViewGroup
        '
        Me.ViewGroup.BackColor = System.Drawing.Color.White
        Me.ViewGroup.Controls.Add(Me.ViewOption6)
        Me.ViewGroup.Controls.Add(Me.ViewOption7)
        Me.ViewGroup.Controls.Add(Me.ViewOption8)
        Me.ViewGroup.Controls.Add(Me.ViewOption9)
        Me.ViewGroup.Location = New System.Drawing.Point(446, 447)
        Me.ViewGroup.Name = "ViewGroup"
        Me.ViewGroup.Size = New System.Drawing.Size(400, 69)
        Me.ViewGroup.TabIndex = 132
        Me.ViewGroup.Text = "Grafik Update"
        '
        'ViewOption6
        '
        Me.ViewOption6.Location = New System.Drawing.Point(16, 28)
        Me.ViewOption6.Name = "ViewOption6"
        Me.ViewOption6.Size = New System.Drawing.Size(97, 20)
        Me.ViewOption6.TabIndex = 70
        Me.ViewOption6.Text = "Minimum"
        '
        'ViewOption7
        '
        Me.ViewOption7.Location = New System.Drawing.Point(116, 28)
        Me.ViewOption7.Name = "ViewOption7"
        Me.ViewOption7.Size = New System.Drawing.Size(89, 20)
        Me.ViewOption7.TabIndex = 69
        Me.ViewOption7.Text = "Maximum"
        '
        'ViewOption8
        '
        Me.ViewOption8.Location = New System.Drawing.Point(208, 28)
        Me.ViewOption8.Name = "ViewOption8"
        Me.ViewOption8.Size = New System.Drawing.Size(89, 20)
        Me.ViewOption8.TabIndex = 68
        Me.ViewOption8.Text = "Rata-Rata"
        '
        'ViewOption9
        '
        Me.ViewOption9.Location = New System.Drawing.Point(299, 28)
        Me.ViewOption9.Name = "ViewOption9"
        Me.ViewOption9.Size = New System.Drawing.Size(97, 20)
        Me.ViewOption9.TabIndex = 67
        Me.ViewOption9.Text = "Luwet"
        Me.ViewOption9.Visible = False
        '
        'ExportGroup
        '
        Me.ExportGroup.BackColor = System.Drawing.Color.White
        Me.ExportGroup.Controls.Add(Me.ExportOption1)
        Me.ExportGroup.Controls.Add(Me.ExportOption2)
        Me.ExportGroup.Controls.Add(Me.ExportOption3)
        Me.ExportGroup.Location = New System.Drawing.Point(446, 372)
        Me.ExportGroup.Name = "ExportGroup"
        Me.ExportGroup.Size = New System.Drawing.Size(400, 69)
        Me.ExportGroup.TabIndex = 131
        Me.ExportGroup.Text = "Send Program"
        '
        'ExportOption1
        '
        Me.ExportOption1.Location = New System.Drawing.Point(16, 28)
        Me.ExportOption1.Name = "ExportOption1"
        Me.ExportOption1.Size = New System.Drawing.Size(89, 20)
        Me.ExportOption1.TabIndex = 59
        Me.ExportOption1.Text = "Milisecond"
        '
        'ExportOption2
        '
        Me.ExportOption2.Location = New System.Drawing.Point(112, 28)
        Me.ExportOption2.Name = "ExportOption2"
        Me.ExportOption2.Size = New System.Drawing.Size(73, 20)
        Me.ExportOption2.TabIndex = 58
        Me.ExportOption2.Text = "Jam"
        '
        'ExportOption3
        '
        Me.ExportOption3.Location = New System.Drawing.Point(192, 28)
        Me.ExportOption3.Name = "ExportOption3"
        Me.ExportOption3.Size = New System.Drawing.Size(89, 20)
        Me.ExportOption3.TabIndex = 57
        Me.ExportOption3.Text = "Sinyal"
        '
        'FormatGroup
        '
        Me.FormatGroup.BackColor = System.Drawing.Color.White
        Me.FormatGroup.Controls.Add(Me.FormatOption1)
        Me.FormatGroup.Controls.Add(Me.FormatOption2)
        Me.FormatGroup.Controls.Add(Me.FormatOption3)
        Me.FormatGroup.Location = New System.Drawing.Point(446, 296)
        Me.FormatGroup.Name = "FormatGroup"
        Me.FormatGroup.Size = New System.Drawing.Size(400, 69)
        Me.FormatGroup.TabIndex = 130
        Me.FormatGroup.Text = "Grafik Long"
        '
        'FormatOption1
        '
        Me.FormatOption1.Location = New System.Drawing.Point(16, 28)
        Me.FormatOption1.Name = "FormatOption1"
        Me.FormatOption1.Size = New System.Drawing.Size(89, 20)
        Me.FormatOption1.TabIndex = 55
        Me.FormatOption1.Text = "Hari"
        '
        'FormatOption2
        '
        Me.FormatOption2.Location = New System.Drawing.Point(112, 28)
        Me.FormatOption2.Name = "FormatOption2"
        Me.FormatOption2.Size = New System.Drawing.Size(73, 20)
        Me.FormatOption2.TabIndex = 54
        Me.FormatOption2.Text = "Bulan"
        '
        'FormatOption3
        '
        Me.FormatOption3.Location = New System.Drawing.Point(192, 28)
        Me.FormatOption3.Name = "FormatOption3"
        Me.FormatOption3.Size = New System.Drawing.Size(89, 20)
        Me.FormatOption3.TabIndex = 53
        Me.FormatOption3.Text = "Minggu"
        '
        'ParameterGroup
        '
        Me.ParameterGroup.BackColor = System.Drawing.Color.White
        Me.ParameterGroup.Controls.Add(Me.ParameterTextBox1)
        Me.ParameterGroup.Controls.Add(Me.ParameterTextBox2)
        Me.ParameterGroup.Controls.Add(Me.ParameterTextBox3)
        Me.ParameterGroup.Controls.Add(Me.ParameterTextBox4)
        Me.ParameterGroup.Controls.Add(Me.ParameterTextBox5)
        Me.ParameterGroup.Controls.Add(Me.ParameterLabel1)
        Me.ParameterGroup.Controls.Add(Me.ParameterLabel2)
        Me.ParameterGroup.Controls.Add(Me.ParameterLabel3)
        Me.ParameterGroup.Controls.Add(Me.ParameterLabel4)
        Me.ParameterGroup.Controls.Add(Me.ParameterLabel5)
        Me.ParameterGroup.Location = New System.Drawing.Point(852, 260)
        Me.ParameterGroup.Name = "ParameterGroup"
        Me.ParameterGroup.Size = New System.Drawing.Size(330, 225)
        Me.ParameterGroup.TabIndex = 136
        Me.ParameterGroup.Text = "INPUT ALARM"
        '
        'ParameterTextBox1
        '
        Me.ParameterTextBox1.Location = New System.Drawing.Point(88, 43)
        Me.ParameterTextBox1.Name = "ParameterTextBox1"
        Me.ParameterTextBox1.Size = New System.Drawing.Size(209, 16)
        Me.ParameterTextBox1.TabIndex = 10
        '
        'ParameterTextBox2
        '
        Me.ParameterTextBox2.Location = New System.Drawing.Point(88, 76)
        Me.ParameterTextBox2.Name = "ParameterTextBox2"
        Me.ParameterTextBox2.Size = New System.Drawing.Size(209, 16)
        Me.ParameterTextBox2.TabIndex = 9
        '
        'ParameterTextBox3
        '
        Me.ParameterTextBox3.Location = New System.Drawing.Point(88, 109)
        Me.ParameterTextBox3.Name = "ParameterTextBox3"
        Me.ParameterTextBox3.Size = New System.Drawing.Size(209, 16)
        Me.ParameterTextBox3.TabIndex = 8
        '
        'ParameterTextBox4
        '
        Me.ParameterTextBox4.Location = New System.Drawing.Point(88, 142)
        Me.ParameterTextBox4.Name = "ParameterTextBox4"
        Me.ParameterTextBox4.Size = New System.Drawing.Size(209, 16)
        Me.ParameterTextBox4.TabIndex = 7
        '
        'ParameterTextBox5
        '
        Me.ParameterTextBox5.Location = New System.Drawing.Point(88, 175)
        Me.ParameterTextBox5.Name = "ParameterTextBox5"
        Me.ParameterTextBox5.Size = New System.Drawing.Size(209, 16)
        Me.ParameterTextBox5.TabIndex = 6
        '
        'ParameterLabel1
        '
        Me.ParameterLabel1.Location = New System.Drawing.Point(17, 177)
        Me.ParameterLabel1.Name = "ParameterLabel1"
        Me.ParameterLabel1.Size = New System.Drawing.Size(41, 23)
        Me.ParameterLabel1.TabIndex = 15
        Me.ParameterLabel1.Text = "TOP"
        '
        'ParameterLabel2
        '
        Me.ParameterLabel2.Location = New System.Drawing.Point(16, 78)
        Me.ParameterLabel2.Name = "ParameterLabel2"
        Me.ParameterLabel2.Size = New System.Drawing.Size(57, 23)
        Me.ParameterLabel2.TabIndex = 14
        Me.ParameterLabel2.Text = "ALARM2"
        '
        'ParameterLabel3
        '
        Me.ParameterLabel3.Location = New System.Drawing.Point(16, 45)
        Me.ParameterLabel3.Name = "ParameterLabel3"
        Me.ParameterLabel3.Size = New System.Drawing.Size(65, 23)
        Me.ParameterLabel3.TabIndex = 13
        Me.ParameterLabel3.Text = "BOTTOM"
        '
        'ParameterLabel4
        '
        Me.ParameterLabel4.Location = New System.Drawing.Point(16, 144)
        Me.ParameterLabel4.Name = "ParameterLabel4"
        Me.ParameterLabel4.Size = New System.Drawing.Size(65, 23)
        Me.ParameterLabel4.TabIndex = 12
        Me.ParameterLabel4.Text = "ALARM1"
        '
        'ParameterLabel5
        '
        Me.ParameterLabel5.Location = New System.Drawing.Point(17, 111)
        Me.ParameterLabel5.Name = "ParameterLabel5"
        Me.ParameterLabel5.Size = New System.Drawing.Size(57, 23)
        Me.ParameterLabel5.TabIndex = 11
        Me.ParameterLabel5.Text = StringTable.GetString(-1176785819)
        '
        'ProviderGroup
        '
        Me.ProviderGroup.BackColor = System.Drawing.Color.White
        Me.ProviderGroup.Controls.Add(Me.ProviderComboBox)
        Me.ProviderGroup.Controls.Add(Me.DatabaseComboBox)
        Me.ProviderGroup.Controls.Add(Me.TableComboBox)
        Me.ProviderGroup.Controls.Add(Me.ColumnComboBox)
        Me.ProviderGroup.Controls.Add(Me.OrderComboBox)
        Me.ProviderGroup.Controls.Add(Me.BrowseDataButton)
        Me.ProviderGroup.Controls.Add(Me.SaveButton)
        Me.ProviderGroup.Location = New System.Drawing.Point(852, 40)
        Me.ProviderGroup.Name = "ProviderGroup"
        Me.ProviderGroup.Size = New System.Drawing.Size(330, 214)
        Me.ProviderGroup.TabIndex = 135
        Me.ProviderGroup.Text = "NAMA LOKASI OUTPUT"
        '
        'ProviderComboBox
        '
        Me.ProviderComboBox.Location = New System.Drawing.Point(88, 164)
        Me.ProviderComboBox.Name = "ProviderComboBox"
        Me.ProviderComboBox.Size = New System.Drawing.Size(137, 23)
        Me.ProviderComboBox.TabIndex = 25
        '
        'DatabaseComboBox
        '
        Me.DatabaseComboBox.Location = New System.Drawing.Point(88, 65)
        Me.DatabaseComboBox.Name = "DatabaseComboBox"
        Me.DatabaseComboBox.Size = New System.Drawing.Size(137, 23)
        Me.DatabaseComboBox.TabIndex = 24
        '
        'TableComboBox
        '
        Me.TableComboBox.Location = New System.Drawing.Point(88, 131)
        Me.TableComboBox.Name = "TableComboBox"
        Me.TableComboBox.Size = New System.Drawing.Size(137, 23)
        Me.TableComboBox.TabIndex = 23
        '
        'ColumnComboBox
        '
        Me.ColumnComboBox.Location = New System.Drawing.Point(88, 32)
        Me.ColumnComboBox.Name = "ColumnComboBox"
        Me.ColumnComboBox.Size = New System.Drawing.Size(137, 23)
        Me.ColumnComboBox.TabIndex = 22
        '
        'OrderComboBox
        '
        Me.OrderComboBox.Location = New System.Drawing.Point(88, 98)
        Me.OrderComboBox.Name = "OrderComboBox"
        Me.OrderComboBox.Size = New System.Drawing.Size(137, 23)
        Me.OrderComboBox.TabIndex = 21
        Me.OrderComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'BrowseDataButton
        '
        Me.BrowseDataButton.Location = New System.Drawing.Point(243, 27)
        Me.BrowseDataButton.Name = "BrowseDataButton"
        Me.BrowseDataButton.Size = New System.Drawing.Size(80, 29)
        Me.BrowseDataButton.TabIndex = 20
        Me.BrowseDataButton.Text = "EDIT"
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(243, 61)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(80, 29)
        Me.SaveButton.TabIndex = 19
        Me.SaveButton.Text = "EDIT"
        '
        'DataFileTextBox
        '
        Me.DataFileTextBox.Location = New System.Drawing.Point(170, 405)
        Me.DataFileTextBox.Name = "DataFileTextBox"
        Me.DataFileTextBox.Size = New System.Drawing.Size(225, 23)
        Me.DataFileTextBox.TabIndex = 1
        '
        'ThemeComboBox
        '
        Me.ThemeComboBox.Location = New System.Drawing.Point(170, 339)
        Me.ThemeComboBox.Name = "ThemeComboBox"
        Me.ThemeComboBox.Size = New System.Drawing.Size(137, 23)
        Me.ThemeComboBox.TabIndex = 2
        '
        'OptionsForm4
        '
        Me.ClientSize = New System.Drawing.Size(1234, 661)
        Me.Controls.Add(Me.ButtonPanel)
        Me.Controls.Add(Me.SchemaGroup)
        Me.Controls.Add(Me.DataGroup)
        Me.Controls.Add(Me.ViewGroup)
        Me.Controls.Add(Me.ExportGroup)
        Me.Controls.Add(Me.FormatGroup)
        Me.Controls.Add(Me.ParameterGroup)
        Me.Controls.Add(Me.ProviderGroup)
        Me.Controls.Add(Me.DataFileTextBox)
        Me.Controls.Add(Me.ThemeComboBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "OptionsForm4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OptionsForm4"
        Me.ButtonPanel.ResumeLayout(False)
        Me.SchemaGroup.ResumeLayout(False)
        Me.DataGroup.ResumeLayout(False)
        Me.ViewGroup.ResumeLayout(False)
        Me.ExportGroup.ResumeLayout(False)
        Me.FormatGroup.ResumeLayout(False)
        Me.ParameterGroup.ResumeLayout(False)
        Me.ProviderGroup.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
