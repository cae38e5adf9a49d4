Partial Friend NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Public WithEvents CancelButton As System.Windows.Forms.Button
    Public WithEvents PrintButton As System.Windows.Forms.Button
    Public WithEvents ActiveCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents AccessGroup As System.Windows.Forms.GroupBox
    Public WithEvents ReadAccessBox As System.Windows.Forms.CheckBox
    Public WithEvents WriteAccessBox As System.Windows.Forms.CheckBox
    Public WithEvents DeleteAccessBox As System.Windows.Forms.CheckBox
    Public WithEvents ExecuteAccessBox As System.Windows.Forms.CheckBox
    Public WithEvents AdminAccessBox As System.Windows.Forms.CheckBox
    Public WithEvents AuditAccessBox As System.Windows.Forms.CheckBox
    Public WithEvents LockAccessBox As System.Windows.Forms.CheckBox
    Public WithEvents ReportGroup As System.Windows.Forms.GroupBox
    Public WithEvents ReportOption1 As System.Windows.Forms.CheckBox
    Public WithEvents ReportOption2 As System.Windows.Forms.CheckBox
    Public WithEvents ReportOption3 As System.Windows.Forms.CheckBox
    Public WithEvents ReportOption4 As System.Windows.Forms.CheckBox
    Public WithEvents ReportOption5 As System.Windows.Forms.CheckBox
    Public WithEvents ReportOption6 As System.Windows.Forms.CheckBox
    Public WithEvents ReportOption7 As System.Windows.Forms.CheckBox
    Public WithEvents ReportOption8 As System.Windows.Forms.CheckBox
    Public WithEvents ReportOption9 As System.Windows.Forms.CheckBox
    Public WithEvents ReportOption10 As System.Windows.Forms.CheckBox
    Public WithEvents ReportOption11 As System.Windows.Forms.CheckBox
    Public WithEvents ReportOption12 As System.Windows.Forms.CheckBox
    Public WithEvents ExportGroup As System.Windows.Forms.GroupBox
    Public WithEvents ExportOption1 As System.Windows.Forms.CheckBox
    Public WithEvents ExportOption2 As System.Windows.Forms.CheckBox
    Public WithEvents ExportOption3 As System.Windows.Forms.CheckBox
    Public WithEvents ExportOption4 As System.Windows.Forms.CheckBox
    Public WithEvents BackupGroup As System.Windows.Forms.GroupBox
    Public WithEvents BackupOption1 As System.Windows.Forms.CheckBox
    Public WithEvents BackupOption2 As System.Windows.Forms.CheckBox
    Public WithEvents BackupOption3 As System.Windows.Forms.CheckBox
    Public WithEvents SecurityGroup As System.Windows.Forms.GroupBox
    Public WithEvents SecurityOption1 As System.Windows.Forms.CheckBox
    Public WithEvents SecurityOption2 As System.Windows.Forms.CheckBox
    Public WithEvents SecurityOption3 As System.Windows.Forms.CheckBox
    Public WithEvents ContactGroup As System.Windows.Forms.GroupBox
    Public WithEvents ExtraTextBox1 As System.Windows.Forms.TextBox
    Public WithEvents ExtraTextBox2 As System.Windows.Forms.TextBox
    Public WithEvents ExtraTextBox3 As System.Windows.Forms.TextBox
    Public WithEvents ExtraTextBox4 As System.Windows.Forms.TextBox
    Public WithEvents ExtraTextBox5 As System.Windows.Forms.TextBox
    Public WithEvents ExtraLabel1 As System.Windows.Forms.Label
    Public WithEvents ExtraLabel2 As System.Windows.Forms.Label
    Public WithEvents ExtraLabel3 As System.Windows.Forms.Label
    Public WithEvents ExtraLabel4 As System.Windows.Forms.Label
    Public WithEvents ExtraLabel5 As System.Windows.Forms.Label
    Public WithEvents ListGroup As System.Windows.Forms.GroupBox
    Public WithEvents ChoiceCombo1 As System.Windows.Forms.ComboBox
    Public WithEvents ChoiceCombo2 As System.Windows.Forms.ComboBox
    Public WithEvents ChoiceCombo3 As System.Windows.Forms.ComboBox
    Public WithEvents ChoiceCombo4 As System.Windows.Forms.ComboBox
    Public WithEvents ChoiceCombo5 As System.Windows.Forms.ComboBox
    Public WithEvents AddButton As System.Windows.Forms.Button
    Public WithEvents EditButton As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Components = New System.ComponentModel.Container
        Me.HintTooltip = New System.Windows.Forms.ToolTip(Me.Components)
        Me.DetailsGroup = New System.Windows.Forms.GroupBox
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.PhoneTextBox = New System.Windows.Forms.TextBox
        Me.NameLabel = New System.Windows.Forms.Label
        Me.AddressLabel = New System.Windows.Forms.Label
        Me.PhoneLabel = New System.Windows.Forms.Label
        Me.StatusGroup = New System.Windows.Forms.GroupBox
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.TitleTextBox = New System.Windows.Forms.TextBox
        Me.GenderGroup = New System.Windows.Forms.GroupBox
        Me.MaleRadio = New System.Windows.Forms.RadioButton
        Me.FemaleRadio = New System.Windows.Forms.RadioButton
        Me.ButtonPanel = New System.Windows.Forms.Panel
        Me.SaveButton = New System.Windows.Forms.Button
        Me.CancelButton = New System.Windows.Forms.Button
        Me.PrintButton = New System.Windows.Forms.Button
        Me.ActiveCheckBox = New System.Windows.Forms.CheckBox
        Me.AccessGroup = New System.Windows.Forms.GroupBox
        Me.ReadAccessBox = New System.Windows.Forms.CheckBox
        Me.WriteAccessBox = New System.Windows.Forms.CheckBox
        Me.DeleteAccessBox = New System.Windows.Forms.CheckBox
        Me.ExecuteAccessBox = New System.Windows.Forms.CheckBox
        Me.AdminAccessBox = New System.Windows.Forms.CheckBox
        Me.AuditAccessBox = New System.Windows.Forms.CheckBox
        Me.LockAccessBox = New System.Windows.Forms.CheckBox
        Me.ReportGroup = New System.Windows.Forms.GroupBox
        Me.ReportOption1 = New System.Windows.Forms.CheckBox
        Me.ReportOption2 = New System.Windows.Forms.CheckBox
        Me.ReportOption3 = New System.Windows.Forms.CheckBox
        Me.ReportOption4 = New System.Windows.Forms.CheckBox
        Me.ReportOption5 = New System.Windows.Forms.CheckBox
        Me.ReportOption6 = New System.Windows.Forms.CheckBox
        Me.ReportOption7 = New System.Windows.Forms.CheckBox
        Me.ReportOption8 = New System.Windows.Forms.CheckBox
        Me.ReportOption9 = New System.Windows.Forms.CheckBox
        Me.ReportOption10 = New System.Windows.Forms.CheckBox
        Me.ReportOption11 = New System.Windows.Forms.CheckBox
        Me.ReportOption12 = New System.Windows.Forms.CheckBox
        Me.ExportGroup = New System.Windows.Forms.GroupBox
        Me.ExportOption1 = New System.Windows.Forms.CheckBox
        Me.ExportOption2 = New System.Windows.Forms.CheckBox
        Me.ExportOption3 = New System.Windows.Forms.CheckBox
        Me.ExportOption4 = New System.Windows.Forms.CheckBox
        Me.BackupGroup = New System.Windows.Forms.GroupBox
        Me.BackupOption1 = New System.Windows.Forms.CheckBox
        Me.BackupOption2 = New System.Windows.Forms.CheckBox
        Me.BackupOption3 = New System.Windows.Forms.CheckBox
        Me.SecurityGroup = New System.Windows.Forms.GroupBox
        Me.SecurityOption1 = New System.Windows.Forms.CheckBox
        Me.SecurityOption2 = New System.Windows.Forms.CheckBox
        Me.SecurityOption3 = New System.Windows.Forms.CheckBox
        Me.ContactGroup = New System.Windows.Forms.GroupBox
        Me.ExtraTextBox1 = New System.Windows.Forms.TextBox
        Me.ExtraTextBox2 = New System.Windows.Forms.TextBox
        Me.ExtraTextBox3 = New System.Windows.Forms.TextBox
        Me.ExtraTextBox4 = New System.Windows.Forms.TextBox
        Me.ExtraTextBox5 = New System.Windows.Forms.TextBox
        Me.ExtraLabel1 = New System.Windows.Forms.Label
        Me.ExtraLabel2 = New System.Windows.Forms.Label
        Me.ExtraLabel3 = New System.Windows.Forms.Label
        Me.ExtraLabel4 = New System.Windows.Forms.Label
        Me.ExtraLabel5 = New System.Windows.Forms.Label
        Me.ListGroup = New System.Windows.Forms.GroupBox
        Me.ChoiceCombo1 = New System.Windows.Forms.ComboBox
        Me.ChoiceCombo2 = New System.Windows.Forms.ComboBox
        Me.ChoiceCombo3 = New System.Windows.Forms.ComboBox
        Me.ChoiceCombo4 = New System.Windows.Forms.ComboBox
        Me.ChoiceCombo5 = New System.Windows.Forms.ComboBox
        Me.AddButton = New System.Windows.Forms.Button
        Me.EditButton = New System.Windows.Forms.Button
        Me.DeleteButton = New System.Windows.Forms.Button
        Me.RefreshButton = New System.Windows.Forms.Button
        Me.HintLabel1 = New System.Windows.Forms.Label
        Me.HintLabel2 = New System.Windows.Forms.Label
        Me.HintLabel3 = New System.Windows.Forms.Label
        Me.HintLabel4 = New System.Windows.Forms.Label
        Me.HintLabel5 = New System.Windows.Forms.Label
        Me.FlagsGroup = New System.Windows.Forms.GroupBox
        Me.FlagCheckBox1 = New System.Windows.Forms.CheckBox
        Me.FlagCheckBox2 = New System.Windows.Forms.CheckBox
        Me.NoteTextBox = New System.Windows.Forms.TextBox
        Me.NoteLabel = New System.Windows.Forms.Label
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.DateLabel = New System.Windows.Forms.Label
        Me.SummaryLabel = New System.Windows.Forms.Label
        Me.DetailsGroup.SuspendLayout()
        Me.StatusGroup.SuspendLayout()
        Me.GenderGroup.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        Me.AccessGroup.SuspendLayout()
        Me.ReportGroup.SuspendLayout()
        Me.ExportGroup.SuspendLayout()
        Me.BackupGroup.SuspendLayout()
        Me.SecurityGroup.SuspendLayout()
        Me.ContactGroup.SuspendLayout()
        Me.ListGroup.SuspendLayout()
        Me.FlagsGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'DetailsGroup
        '
        Me.DetailsGroup.BackColor = System.Drawing.Color.White
        Me.DetailsGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailsGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DetailsGroup.Location = New System.Drawing.Point(40, 40)
        Me.DetailsGroup.Name = "DetailsGroup"
        Me.DetailsGroup.Size = New System.Drawing.Size(400, 129)
        Me.DetailsGroup.TabIndex = 87
        Me.DetailsGroup.Text = "  Setup Database Password    "
        Me.DetailsGroup.Controls.Add(Me.NameTextBox)
        Me.DetailsGroup.Controls.Add(Me.AddressTextBox)
        Me.DetailsGroup.Controls.Add(Me.PhoneTextBox)
        Me.DetailsGroup.Controls.Add(Me.NameLabel)
        Me.DetailsGroup.Controls.Add(Me.AddressLabel)
        Me.DetailsGroup.Controls.Add(Me.PhoneLabel)
        '
        'NameTextBox
        '
        Me.NameTextBox.Location = New System.Drawing.Point(130, 56)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(233, 23)
        Me.NameTextBox.TabIndex = 92
        '
        'AddressTextBox
        '
        Me.AddressTextBox.Location = New System.Drawing.Point(130, 85)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(233, 23)
        Me.AddressTextBox.TabIndex = 91
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.Location = New System.Drawing.Point(130, 27)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(233, 23)
        Me.PhoneTextBox.TabIndex = 90
        '
        'NameLabel
        '
        Me.NameLabel.Location = New System.Drawing.Point(32, 64)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(49, 17)
        Me.NameLabel.TabIndex = 93
        Me.NameLabel.Text = "IPADDRESS"
        '
        'AddressLabel
        '
        Me.AddressLabel.Location = New System.Drawing.Point(32, 32)
        Me.AddressLabel.Name = "AddressLabel"
        Me.AddressLabel.Size = New System.Drawing.Size(57, 21)
        Me.AddressLabel.TabIndex = 89
        Me.AddressLabel.Text = "USER NAME"
        '
        'PhoneLabel
        '
        Me.PhoneLabel.Location = New System.Drawing.Point(32, 96)
        Me.PhoneLabel.Name = "PhoneLabel"
        Me.PhoneLabel.Size = New System.Drawing.Size(57, 17)
        Me.PhoneLabel.TabIndex = 88
        Me.PhoneLabel.Text = StringTable.GetString(-1176784715)
        '
        'StatusGroup
        '
        Me.StatusGroup.BackColor = System.Drawing.Color.White
        Me.StatusGroup.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatusGroup.Location = New System.Drawing.Point(40, 175)
        Me.StatusGroup.Name = "StatusGroup"
        Me.StatusGroup.Size = New System.Drawing.Size(400, 70)
        Me.StatusGroup.TabIndex = 129
        Me.StatusGroup.Text = "LOKASI DAN OUTPUT MONITORING"
        Me.StatusGroup.Controls.Add(Me.TitleLabel)
        Me.StatusGroup.Controls.Add(Me.TitleTextBox)
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(16, 30)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(102, 20)
        Me.TitleLabel.TabIndex = 8
        Me.TitleLabel.Text = "Choose File"
        '
        'TitleTextBox
        '
        Me.TitleTextBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleTextBox.Location = New System.Drawing.Point(130, 28)
        Me.TitleTextBox.Name = "TitleTextBox"
        Me.TitleTextBox.Size = New System.Drawing.Size(225, 23)
        Me.TitleTextBox.TabIndex = 141
        '
        'GenderGroup
        '
        Me.GenderGroup.BackColor = System.Drawing.Color.White
        Me.GenderGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenderGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GenderGroup.Location = New System.Drawing.Point(40, 519)
        Me.GenderGroup.Name = "GenderGroup"
        Me.GenderGroup.Size = New System.Drawing.Size(400, 60)
        Me.GenderGroup.TabIndex = 71
        Me.GenderGroup.Text = "Mode Dummy"
        Me.GenderGroup.Controls.Add(Me.MaleRadio)
        Me.GenderGroup.Controls.Add(Me.FemaleRadio)
        '
        'MaleRadio
        '
        Me.MaleRadio.Location = New System.Drawing.Point(24, 24)
        Me.MaleRadio.Name = "MaleRadio"
        Me.MaleRadio.Size = New System.Drawing.Size(80, 20)
        Me.MaleRadio.TabIndex = 73
        Me.MaleRadio.Text = "Tidak"
        '
        'FemaleRadio
        '
        Me.FemaleRadio.Location = New System.Drawing.Point(111, 24)
        Me.FemaleRadio.Name = "FemaleRadio"
        Me.FemaleRadio.Size = New System.Drawing.Size(80, 20)
        Me.FemaleRadio.TabIndex = 72
        Me.FemaleRadio.Text = "Ya"
        '
        'ButtonPanel
        '
        Me.ButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.ButtonPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonPanel.Location = New System.Drawing.Point(0, 592)
        Me.ButtonPanel.Name = "ButtonPanel"
        Me.ButtonPanel.Size = New System.Drawing.Size(1234, 69)
        Me.ButtonPanel.TabIndex = 92
        Me.ButtonPanel.Controls.Add(Me.SaveButton)
        Me.ButtonPanel.Controls.Add(Me.CancelButton)
        Me.ButtonPanel.Controls.Add(Me.PrintButton)
        Me.ButtonPanel.Controls.Add(Me.ActiveCheckBox)
        '
        'SaveButton
        '
        Me.SaveButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveButton.FlatAppearance.BorderSize = 0
        Me.SaveButton.Font = New System.Drawing.Font("Trebuchet MS", 11.25!)
        Me.SaveButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.SaveButton.Location = New System.Drawing.Point(322, 10)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(150, 46)
        Me.SaveButton.TabIndex = 123
        Me.SaveButton.Text = "BATAL"
        '
        'CancelButton
        '
        Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CancelButton.FlatAppearance.BorderSize = 0
        Me.CancelButton.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.CancelButton.Location = New System.Drawing.Point(10, 10)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(150, 46)
        Me.CancelButton.TabIndex = 68
        Me.CancelButton.Text = "SETUP"
        '
        'PrintButton
        '
        Me.PrintButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrintButton.FlatAppearance.BorderSize = 0
        Me.PrintButton.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.PrintButton.Location = New System.Drawing.Point(166, 10)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(150, 46)
        Me.PrintButton.TabIndex = 67
        Me.PrintButton.Text = "SIMPAN"
        '
        'ActiveCheckBox
        '
        Me.ActiveCheckBox.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveCheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ActiveCheckBox.Location = New System.Drawing.Point(716, 25)
        Me.ActiveCheckBox.Name = "ActiveCheckBox"
        Me.ActiveCheckBox.Size = New System.Drawing.Size(145, 29)
        Me.ActiveCheckBox.TabIndex = 65
        Me.ActiveCheckBox.Text = "Program Komunikasi"
        '
        'AccessGroup
        '
        Me.AccessGroup.BackColor = System.Drawing.Color.White
        Me.AccessGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.AccessGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AccessGroup.Location = New System.Drawing.Point(446, 186)
        Me.AccessGroup.Name = "AccessGroup"
        Me.AccessGroup.Size = New System.Drawing.Size(400, 104)
        Me.AccessGroup.TabIndex = 134
        Me.AccessGroup.Text = "Grafik Short"
        Me.AccessGroup.Controls.Add(Me.ReadAccessBox)
        Me.AccessGroup.Controls.Add(Me.WriteAccessBox)
        Me.AccessGroup.Controls.Add(Me.DeleteAccessBox)
        Me.AccessGroup.Controls.Add(Me.ExecuteAccessBox)
        Me.AccessGroup.Controls.Add(Me.AdminAccessBox)
        Me.AccessGroup.Controls.Add(Me.AuditAccessBox)
        Me.AccessGroup.Controls.Add(Me.LockAccessBox)
        '
        'ReadAccessBox
        '
        Me.ReadAccessBox.Location = New System.Drawing.Point(16, 32)
        Me.ReadAccessBox.Name = "ReadAccessBox"
        Me.ReadAccessBox.Size = New System.Drawing.Size(90, 27)
        Me.ReadAccessBox.TabIndex = 51
        Me.ReadAccessBox.Text = "IC SUM"
        '
        'WriteAccessBox
        '
        Me.WriteAccessBox.Location = New System.Drawing.Point(208, 30)
        Me.WriteAccessBox.Name = "WriteAccessBox"
        Me.WriteAccessBox.Size = New System.Drawing.Size(89, 23)
        Me.WriteAccessBox.TabIndex = 50
        Me.WriteAccessBox.Text = "PREC"
        '
        'DeleteAccessBox
        '
        Me.DeleteAccessBox.Location = New System.Drawing.Point(112, 32)
        Me.DeleteAccessBox.Name = "DeleteAccessBox"
        Me.DeleteAccessBox.Size = New System.Drawing.Size(73, 23)
        Me.DeleteAccessBox.TabIndex = 49
        Me.DeleteAccessBox.Text = "TEMPERATUR"
        '
        'ExecuteAccessBox
        '
        Me.ExecuteAccessBox.Location = New System.Drawing.Point(16, 63)
        Me.ExecuteAccessBox.Name = "ExecuteAccessBox"
        Me.ExecuteAccessBox.Size = New System.Drawing.Size(89, 23)
        Me.ExecuteAccessBox.TabIndex = 48
        Me.ExecuteAccessBox.Text = "MOISTURE"
        '
        'AdminAccessBox
        '
        Me.AdminAccessBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AdminAccessBox.Location = New System.Drawing.Point(304, 29)
        Me.AdminAccessBox.Name = "AdminAccessBox"
        Me.AdminAccessBox.Size = New System.Drawing.Size(73, 23)
        Me.AdminAccessBox.TabIndex = 47
        Me.AdminAccessBox.Text = "KETERANGAN"
        '
        'AuditAccessBox
        '
        Me.AuditAccessBox.Location = New System.Drawing.Point(208, 63)
        Me.AuditAccessBox.Name = "AuditAccessBox"
        Me.AuditAccessBox.Size = New System.Drawing.Size(65, 23)
        Me.AuditAccessBox.TabIndex = 46
        Me.AuditAccessBox.Text = "IC NI"
        '
        'LockAccessBox
        '
        Me.LockAccessBox.Location = New System.Drawing.Point(112, 63)
        Me.LockAccessBox.Name = "LockAccessBox"
        Me.LockAccessBox.Size = New System.Drawing.Size(81, 23)
        Me.LockAccessBox.TabIndex = 45
        Me.LockAccessBox.Text = "Hari"
        '
        'ReportGroup
        '
        Me.ReportGroup.BackColor = System.Drawing.Color.White
        Me.ReportGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.ReportGroup.ForeColor = System.Drawing.Color.Black
        Me.ReportGroup.Location = New System.Drawing.Point(446, 40)
        Me.ReportGroup.Name = "ReportGroup"
        Me.ReportGroup.Size = New System.Drawing.Size(400, 138)
        Me.ReportGroup.TabIndex = 133
        Me.ReportGroup.Text = "CHECKBOX LOKASI"
        Me.ReportGroup.Controls.Add(Me.ReportOption1)
        Me.ReportGroup.Controls.Add(Me.ReportOption2)
        Me.ReportGroup.Controls.Add(Me.ReportOption3)
        Me.ReportGroup.Controls.Add(Me.ReportOption4)
        Me.ReportGroup.Controls.Add(Me.ReportOption5)
        Me.ReportGroup.Controls.Add(Me.ReportOption6)
        Me.ReportGroup.Controls.Add(Me.ReportOption7)
        Me.ReportGroup.Controls.Add(Me.ReportOption8)
        Me.ReportGroup.Controls.Add(Me.ReportOption9)
        Me.ReportGroup.Controls.Add(Me.ReportOption10)
        Me.ReportGroup.Controls.Add(Me.ReportOption11)
        Me.ReportGroup.Controls.Add(Me.ReportOption12)
        '
        'ReportOption1
        '
        Me.ReportOption1.FlatAppearance.BorderSize = 0
        Me.ReportOption1.Location = New System.Drawing.Point(304, 32)
        Me.ReportOption1.Name = "ReportOption1"
        Me.ReportOption1.Size = New System.Drawing.Size(90, 27)
        Me.ReportOption1.TabIndex = 35
        Me.ReportOption1.Text = "JENIS LIMBAH"
        '
        'ReportOption2
        '
        Me.ReportOption2.FlatAppearance.BorderSize = 0
        Me.ReportOption2.Location = New System.Drawing.Point(16, 63)
        Me.ReportOption2.Name = "ReportOption2"
        Me.ReportOption2.Size = New System.Drawing.Size(90, 27)
        Me.ReportOption2.TabIndex = 43
        Me.ReportOption2.Text = "BUKA TUTUP"
        '
        'ReportOption3
        '
        Me.ReportOption3.FlatAppearance.BorderSize = 0
        Me.ReportOption3.Location = New System.Drawing.Point(112, 96)
        Me.ReportOption3.Name = "ReportOption3"
        Me.ReportOption3.Size = New System.Drawing.Size(90, 27)
        Me.ReportOption3.TabIndex = 42
        Me.ReportOption3.Text = "MISTING"
        '
        'ReportOption4
        '
        Me.ReportOption4.FlatAppearance.BorderSize = 0
        Me.ReportOption4.Location = New System.Drawing.Point(112, 63)
        Me.ReportOption4.Name = "ReportOption4"
        Me.ReportOption4.Size = New System.Drawing.Size(90, 27)
        Me.ReportOption4.TabIndex = 41
        Me.ReportOption4.Text = "SUARA"
        '
        'ReportOption5
        '
        Me.ReportOption5.FlatAppearance.BorderSize = 0
        Me.ReportOption5.Location = New System.Drawing.Point(112, 32)
        Me.ReportOption5.Name = "ReportOption5"
        Me.ReportOption5.Size = New System.Drawing.Size(90, 27)
        Me.ReportOption5.TabIndex = 40
        Me.ReportOption5.Text = "LAMPU"
        '
        'ReportOption6
        '
        Me.ReportOption6.FlatAppearance.BorderSize = 0
        Me.ReportOption6.Location = New System.Drawing.Point(208, 96)
        Me.ReportOption6.Name = "ReportOption6"
        Me.ReportOption6.Size = New System.Drawing.Size(90, 27)
        Me.ReportOption6.TabIndex = 39
        Me.ReportOption6.Text = "JENIS KIPAS"
        '
        'ReportOption7
        '
        Me.ReportOption7.FlatAppearance.BorderSize = 0
        Me.ReportOption7.Location = New System.Drawing.Point(16, 96)
        Me.ReportOption7.Name = "ReportOption7"
        Me.ReportOption7.Size = New System.Drawing.Size(90, 27)
        Me.ReportOption7.TabIndex = 38
        Me.ReportOption7.Text = "PEMANAS"
        '
        'ReportOption8
        '
        Me.ReportOption8.FlatAppearance.BorderSize = 0
        Me.ReportOption8.Location = New System.Drawing.Point(208, 32)
        Me.ReportOption8.Name = "ReportOption8"
        Me.ReportOption8.Size = New System.Drawing.Size(90, 27)
        Me.ReportOption8.TabIndex = 37
        Me.ReportOption8.Text = "CURTAIN"
        '
        'ReportOption9
        '
        Me.ReportOption9.FlatAppearance.BorderSize = 0
        Me.ReportOption9.Location = New System.Drawing.Point(208, 63)
        Me.ReportOption9.Name = "ReportOption9"
        Me.ReportOption9.Size = New System.Drawing.Size(90, 27)
        Me.ReportOption9.TabIndex = 36
        Me.ReportOption9.Text = StringTable.GetString(-1176794085)
        '
        'ReportOption10
        '
        Me.ReportOption10.FlatAppearance.BorderSize = 0
        Me.ReportOption10.Location = New System.Drawing.Point(16, 32)
        Me.ReportOption10.Name = "ReportOption10"
        Me.ReportOption10.Size = New System.Drawing.Size(90, 27)
        Me.ReportOption10.TabIndex = 34
        Me.ReportOption10.Text = "LAMPU"
        '
        'ReportOption11
        '
        Me.ReportOption11.FlatAppearance.BorderSize = 0
        Me.ReportOption11.Location = New System.Drawing.Point(304, 63)
        Me.ReportOption11.Name = "ReportOption11"
        Me.ReportOption11.Size = New System.Drawing.Size(90, 27)
        Me.ReportOption11.TabIndex = 33
        Me.ReportOption11.Text = StringTable.GetString(-1176793646)
        '
        'ReportOption12
        '
        Me.ReportOption12.FlatAppearance.BorderSize = 0
        Me.ReportOption12.Location = New System.Drawing.Point(304, 96)
        Me.ReportOption12.Name = "ReportOption12"
        Me.ReportOption12.Size = New System.Drawing.Size(90, 27)
        Me.ReportOption12.TabIndex = 32
        Me.ReportOption12.Text = "LIMBAH"
        '
        'ExportGroup
        '
        Me.ExportGroup.BackColor = System.Drawing.Color.White
        Me.ExportGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExportGroup.Location = New System.Drawing.Point(446, 447)
        Me.ExportGroup.Name = "ExportGroup"
        Me.ExportGroup.Size = New System.Drawing.Size(400, 69)
        Me.ExportGroup.TabIndex = 132
        Me.ExportGroup.Text = "Grafik Update"
        Me.ExportGroup.Controls.Add(Me.ExportOption1)
        Me.ExportGroup.Controls.Add(Me.ExportOption2)
        Me.ExportGroup.Controls.Add(Me.ExportOption3)
        Me.ExportGroup.Controls.Add(Me.ExportOption4)
        '
        'ExportOption1
        '
        Me.ExportOption1.Location = New System.Drawing.Point(16, 28)
        Me.ExportOption1.Name = "ExportOption1"
        Me.ExportOption1.Size = New System.Drawing.Size(97, 20)
        Me.ExportOption1.TabIndex = 70
        Me.ExportOption1.Text = "Minimum"
        '
        'ExportOption2
        '
        Me.ExportOption2.Location = New System.Drawing.Point(116, 28)
        Me.ExportOption2.Name = "ExportOption2"
        Me.ExportOption2.Size = New System.Drawing.Size(89, 20)
        Me.ExportOption2.TabIndex = 69
        Me.ExportOption2.Text = "Maximum"
        '
        'ExportOption3
        '
        Me.ExportOption3.Location = New System.Drawing.Point(208, 28)
        Me.ExportOption3.Name = "ExportOption3"
        Me.ExportOption3.Size = New System.Drawing.Size(89, 20)
        Me.ExportOption3.TabIndex = 68
        Me.ExportOption3.Text = "Rata-Rata"
        '
        'ExportOption4
        '
        Me.ExportOption4.Location = New System.Drawing.Point(299, 28)
        Me.ExportOption4.Name = "ExportOption4"
        Me.ExportOption4.Size = New System.Drawing.Size(97, 20)
        Me.ExportOption4.TabIndex = 67
        Me.ExportOption4.Text = "Luwet"
        Me.ExportOption4.Visible = False
        '
        'BackupGroup
        '
        Me.BackupGroup.BackColor = System.Drawing.Color.White
        Me.BackupGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackupGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BackupGroup.Location = New System.Drawing.Point(446, 372)
        Me.BackupGroup.Name = "BackupGroup"
        Me.BackupGroup.Size = New System.Drawing.Size(400, 69)
        Me.BackupGroup.TabIndex = 131
        Me.BackupGroup.Text = "Send Program"
        Me.BackupGroup.Controls.Add(Me.BackupOption1)
        Me.BackupGroup.Controls.Add(Me.BackupOption2)
        Me.BackupGroup.Controls.Add(Me.BackupOption3)
        '
        'BackupOption1
        '
        Me.BackupOption1.Location = New System.Drawing.Point(16, 28)
        Me.BackupOption1.Name = "BackupOption1"
        Me.BackupOption1.Size = New System.Drawing.Size(89, 20)
        Me.BackupOption1.TabIndex = 59
        Me.BackupOption1.Text = "Milisecond"
        '
        'BackupOption2
        '
        Me.BackupOption2.Location = New System.Drawing.Point(112, 28)
        Me.BackupOption2.Name = "BackupOption2"
        Me.BackupOption2.Size = New System.Drawing.Size(73, 20)
        Me.BackupOption2.TabIndex = 58
        Me.BackupOption2.Text = "Jam"
        '
        'BackupOption3
        '
        Me.BackupOption3.Location = New System.Drawing.Point(192, 28)
        Me.BackupOption3.Name = "BackupOption3"
        Me.BackupOption3.Size = New System.Drawing.Size(89, 20)
        Me.BackupOption3.TabIndex = 57
        Me.BackupOption3.Text = "Sinyal"
        '
        'SecurityGroup
        '
        Me.SecurityGroup.BackColor = System.Drawing.Color.White
        Me.SecurityGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecurityGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SecurityGroup.Location = New System.Drawing.Point(446, 296)
        Me.SecurityGroup.Name = "SecurityGroup"
        Me.SecurityGroup.Size = New System.Drawing.Size(400, 69)
        Me.SecurityGroup.TabIndex = 130
        Me.SecurityGroup.Text = "Grafik Long"
        Me.SecurityGroup.Controls.Add(Me.SecurityOption1)
        Me.SecurityGroup.Controls.Add(Me.SecurityOption2)
        Me.SecurityGroup.Controls.Add(Me.SecurityOption3)
        '
        'SecurityOption1
        '
        Me.SecurityOption1.Location = New System.Drawing.Point(16, 28)
        Me.SecurityOption1.Name = "SecurityOption1"
        Me.SecurityOption1.Size = New System.Drawing.Size(89, 20)
        Me.SecurityOption1.TabIndex = 55
        Me.SecurityOption1.Text = "Hari"
        '
        'SecurityOption2
        '
        Me.SecurityOption2.Location = New System.Drawing.Point(112, 28)
        Me.SecurityOption2.Name = "SecurityOption2"
        Me.SecurityOption2.Size = New System.Drawing.Size(73, 20)
        Me.SecurityOption2.TabIndex = 54
        Me.SecurityOption2.Text = "Bulan"
        '
        'SecurityOption3
        '
        Me.SecurityOption3.Location = New System.Drawing.Point(192, 28)
        Me.SecurityOption3.Name = "SecurityOption3"
        Me.SecurityOption3.Size = New System.Drawing.Size(89, 20)
        Me.SecurityOption3.TabIndex = 53
        Me.SecurityOption3.Text = "Minggu"
        '
        'ContactGroup
        '
        Me.ContactGroup.BackColor = System.Drawing.Color.White
        Me.ContactGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.ContactGroup.ForeColor = System.Drawing.Color.Black
        Me.ContactGroup.Location = New System.Drawing.Point(852, 260)
        Me.ContactGroup.Name = "ContactGroup"
        Me.ContactGroup.Size = New System.Drawing.Size(330, 225)
        Me.ContactGroup.TabIndex = 136
        Me.ContactGroup.Text = "INPUT ALARM"
        Me.ContactGroup.Controls.Add(Me.ExtraTextBox1)
        Me.ContactGroup.Controls.Add(Me.ExtraTextBox2)
        Me.ContactGroup.Controls.Add(Me.ExtraTextBox3)
        Me.ContactGroup.Controls.Add(Me.ExtraTextBox4)
        Me.ContactGroup.Controls.Add(Me.ExtraTextBox5)
        Me.ContactGroup.Controls.Add(Me.ExtraLabel1)
        Me.ContactGroup.Controls.Add(Me.ExtraLabel2)
        Me.ContactGroup.Controls.Add(Me.ExtraLabel3)
        Me.ContactGroup.Controls.Add(Me.ExtraLabel4)
        Me.ContactGroup.Controls.Add(Me.ExtraLabel5)
        '
        'ExtraTextBox1
        '
        Me.ExtraTextBox1.Location = New System.Drawing.Point(88, 43)
        Me.ExtraTextBox1.Name = "ExtraTextBox1"
        Me.ExtraTextBox1.Size = New System.Drawing.Size(209, 16)
        Me.ExtraTextBox1.TabIndex = 10
        '
        'ExtraTextBox2
        '
        Me.ExtraTextBox2.Location = New System.Drawing.Point(88, 76)
        Me.ExtraTextBox2.Name = "ExtraTextBox2"
        Me.ExtraTextBox2.Size = New System.Drawing.Size(209, 16)
        Me.ExtraTextBox2.TabIndex = 9
        '
        'ExtraTextBox3
        '
        Me.ExtraTextBox3.Location = New System.Drawing.Point(88, 109)
        Me.ExtraTextBox3.Name = "ExtraTextBox3"
        Me.ExtraTextBox3.Size = New System.Drawing.Size(209, 16)
        Me.ExtraTextBox3.TabIndex = 8
        '
        'ExtraTextBox4
        '
        Me.ExtraTextBox4.Location = New System.Drawing.Point(88, 142)
        Me.ExtraTextBox4.Name = "ExtraTextBox4"
        Me.ExtraTextBox4.Size = New System.Drawing.Size(209, 16)
        Me.ExtraTextBox4.TabIndex = 7
        '
        'ExtraTextBox5
        '
        Me.ExtraTextBox5.Location = New System.Drawing.Point(88, 175)
        Me.ExtraTextBox5.Name = "ExtraTextBox5"
        Me.ExtraTextBox5.Size = New System.Drawing.Size(209, 16)
        Me.ExtraTextBox5.TabIndex = 6
        '
        'ExtraLabel1
        '
        Me.ExtraLabel1.Location = New System.Drawing.Point(17, 177)
        Me.ExtraLabel1.Name = "ExtraLabel1"
        Me.ExtraLabel1.Size = New System.Drawing.Size(41, 23)
        Me.ExtraLabel1.TabIndex = 15
        Me.ExtraLabel1.Text = "TOP"
        '
        'ExtraLabel2
        '
        Me.ExtraLabel2.Location = New System.Drawing.Point(16, 78)
        Me.ExtraLabel2.Name = "ExtraLabel2"
        Me.ExtraLabel2.Size = New System.Drawing.Size(57, 23)
        Me.ExtraLabel2.TabIndex = 14
        Me.ExtraLabel2.Text = "ALARM2"
        '
        'ExtraLabel3
        '
        Me.ExtraLabel3.Location = New System.Drawing.Point(16, 45)
        Me.ExtraLabel3.Name = "ExtraLabel3"
        Me.ExtraLabel3.Size = New System.Drawing.Size(65, 23)
        Me.ExtraLabel3.TabIndex = 13
        Me.ExtraLabel3.Text = "BOTTOM"
        '
        'ExtraLabel4
        '
        Me.ExtraLabel4.Location = New System.Drawing.Point(16, 144)
        Me.ExtraLabel4.Name = "ExtraLabel4"
        Me.ExtraLabel4.Size = New System.Drawing.Size(65, 23)
        Me.ExtraLabel4.TabIndex = 12
        Me.ExtraLabel4.Text = "ALARM1"
        '
        'ExtraLabel5
        '
        Me.ExtraLabel5.Location = New System.Drawing.Point(17, 111)
        Me.ExtraLabel5.Name = "ExtraLabel5"
        Me.ExtraLabel5.Size = New System.Drawing.Size(57, 23)
        Me.ExtraLabel5.TabIndex = 11
        Me.ExtraLabel5.Text = StringTable.GetString(-1176785819)
        '
        'ListGroup
        '
        Me.ListGroup.BackColor = System.Drawing.Color.White
        Me.ListGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.ListGroup.ForeColor = System.Drawing.Color.Black
        Me.ListGroup.Location = New System.Drawing.Point(852, 40)
        Me.ListGroup.Name = "ListGroup"
        Me.ListGroup.Size = New System.Drawing.Size(330, 214)
        Me.ListGroup.TabIndex = 135
        Me.ListGroup.Text = "NAMA LOKASI OUTPUT"
        Me.ListGroup.Controls.Add(Me.ChoiceCombo1)
        Me.ListGroup.Controls.Add(Me.ChoiceCombo2)
        Me.ListGroup.Controls.Add(Me.ChoiceCombo3)
        Me.ListGroup.Controls.Add(Me.ChoiceCombo4)
        Me.ListGroup.Controls.Add(Me.ChoiceCombo5)
        Me.ListGroup.Controls.Add(Me.AddButton)
        Me.ListGroup.Controls.Add(Me.EditButton)
        Me.ListGroup.Controls.Add(Me.DeleteButton)
        Me.ListGroup.Controls.Add(Me.RefreshButton)
        Me.ListGroup.Controls.Add(Me.HintLabel1)
        Me.ListGroup.Controls.Add(Me.HintLabel2)
        Me.ListGroup.Controls.Add(Me.HintLabel3)
        Me.ListGroup.Controls.Add(Me.HintLabel4)
        Me.ListGroup.Controls.Add(Me.HintLabel5)
        '
        'ChoiceCombo1
        '
        Me.ChoiceCombo1.Location = New System.Drawing.Point(88, 164)
        Me.ChoiceCombo1.Name = "ChoiceCombo1"
        Me.ChoiceCombo1.Size = New System.Drawing.Size(137, 23)
        Me.ChoiceCombo1.TabIndex = 25
        '
        'ChoiceCombo2
        '
        Me.ChoiceCombo2.Location = New System.Drawing.Point(88, 65)
        Me.ChoiceCombo2.Name = "ChoiceCombo2"
        Me.ChoiceCombo2.Size = New System.Drawing.Size(137, 23)
        Me.ChoiceCombo2.TabIndex = 24
        '
        'ChoiceCombo3
        '
        Me.ChoiceCombo3.Location = New System.Drawing.Point(88, 131)
        Me.ChoiceCombo3.Name = "ChoiceCombo3"
        Me.ChoiceCombo3.Size = New System.Drawing.Size(137, 23)
        Me.ChoiceCombo3.TabIndex = 23
        '
        'ChoiceCombo4
        '
        Me.ChoiceCombo4.Location = New System.Drawing.Point(88, 32)
        Me.ChoiceCombo4.Name = "ChoiceCombo4"
        Me.ChoiceCombo4.Size = New System.Drawing.Size(137, 23)
        Me.ChoiceCombo4.TabIndex = 22
        '
        'ChoiceCombo5
        '
        Me.ChoiceCombo5.Location = New System.Drawing.Point(88, 98)
        Me.ChoiceCombo5.Name = "ChoiceCombo5"
        Me.ChoiceCombo5.Size = New System.Drawing.Size(137, 23)
        Me.ChoiceCombo5.TabIndex = 21
        '
        'AddButton
        '
        Me.AddButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddButton.FlatAppearance.BorderSize = 0
        Me.AddButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.AddButton.Location = New System.Drawing.Point(243, 27)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(80, 29)
        Me.AddButton.TabIndex = 20
        Me.AddButton.Text = "EDIT"
        '
        'EditButton
        '
        Me.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EditButton.FlatAppearance.BorderSize = 0
        Me.EditButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.EditButton.Location = New System.Drawing.Point(243, 61)
        Me.EditButton.Name = "EditButton"
        Me.EditButton.Size = New System.Drawing.Size(80, 29)
        Me.EditButton.TabIndex = 19
        Me.EditButton.Text = "EDIT"
        '
        'DeleteButton
        '
        Me.DeleteButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteButton.FlatAppearance.BorderSize = 0
        Me.DeleteButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.DeleteButton.Location = New System.Drawing.Point(243, 126)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(80, 29)
        Me.DeleteButton.TabIndex = 18
        Me.DeleteButton.Text = "EDIT"
        '
        'RefreshButton
        '
        Me.RefreshButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefreshButton.FlatAppearance.BorderSize = 0
        Me.RefreshButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefreshButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.RefreshButton.Location = New System.Drawing.Point(243, 159)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(80, 29)
        Me.RefreshButton.TabIndex = 17
        Me.RefreshButton.Text = "EDIT"
        '
        'HintLabel1
        '
        Me.HintLabel1.Location = New System.Drawing.Point(17, 166)
        Me.HintLabel1.Name = "HintLabel1"
        Me.HintLabel1.Size = New System.Drawing.Size(41, 23)
        Me.HintLabel1.TabIndex = 30
        Me.HintLabel1.Text = "TOP"
        '
        'HintLabel2
        '
        Me.HintLabel2.Location = New System.Drawing.Point(16, 69)
        Me.HintLabel2.Name = "HintLabel2"
        Me.HintLabel2.Size = New System.Drawing.Size(57, 23)
        Me.HintLabel2.TabIndex = 29
        Me.HintLabel2.Text = "ALARM2"
        '
        'HintLabel3
        '
        Me.HintLabel3.Location = New System.Drawing.Point(16, 36)
        Me.HintLabel3.Name = "HintLabel3"
        Me.HintLabel3.Size = New System.Drawing.Size(65, 23)
        Me.HintLabel3.TabIndex = 28
        Me.HintLabel3.Text = "BOTTOM"
        '
        'HintLabel4
        '
        Me.HintLabel4.Location = New System.Drawing.Point(17, 136)
        Me.HintLabel4.Name = "HintLabel4"
        Me.HintLabel4.Size = New System.Drawing.Size(65, 23)
        Me.HintLabel4.TabIndex = 27
        Me.HintLabel4.Text = "ALARM1"
        '
        'HintLabel5
        '
        Me.HintLabel5.Location = New System.Drawing.Point(16, 103)
        Me.HintLabel5.Name = "HintLabel5"
        Me.HintLabel5.Size = New System.Drawing.Size(57, 23)
        Me.HintLabel5.TabIndex = 26
        Me.HintLabel5.Text = StringTable.GetString(-1176785819)
        '
        'FlagsGroup
        '
        Me.FlagsGroup.BackColor = System.Drawing.Color.White
        Me.FlagsGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagsGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FlagsGroup.Location = New System.Drawing.Point(852, 491)
        Me.FlagsGroup.Name = "FlagsGroup"
        Me.FlagsGroup.Size = New System.Drawing.Size(330, 60)
        Me.FlagsGroup.TabIndex = 137
        Me.FlagsGroup.Text = "SMS ALARM"
        Me.FlagsGroup.Controls.Add(Me.FlagCheckBox1)
        Me.FlagsGroup.Controls.Add(Me.FlagCheckBox2)
        '
        'FlagCheckBox1
        '
        Me.FlagCheckBox1.Location = New System.Drawing.Point(142, 23)
        Me.FlagCheckBox1.Name = "FlagCheckBox1"
        Me.FlagCheckBox1.Size = New System.Drawing.Size(181, 20)
        Me.FlagCheckBox1.TabIndex = 95
        Me.FlagCheckBox1.Text = "Pengirim SMS"
        '
        'FlagCheckBox2
        '
        Me.FlagCheckBox2.Location = New System.Drawing.Point(16, 23)
        Me.FlagCheckBox2.Name = "FlagCheckBox2"
        Me.FlagCheckBox2.Size = New System.Drawing.Size(120, 20)
        Me.FlagCheckBox2.TabIndex = 94
        Me.FlagCheckBox2.Text = "Pengirim SMS"
        '
        'NoteTextBox
        '
        Me.NoteTextBox.Location = New System.Drawing.Point(1070, 12)
        Me.NoteTextBox.Name = "NoteTextBox"
        Me.NoteTextBox.Size = New System.Drawing.Size(17, 20)
        Me.NoteTextBox.TabIndex = 0
        Me.NoteTextBox.Visible = False
        '
        'NoteLabel
        '
        Me.NoteLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel.Location = New System.Drawing.Point(1102, 12)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Size = New System.Drawing.Size(17, 17)
        Me.NoteLabel.TabIndex = 4
        Me.NoteLabel.Visible = False
        '
        'StatusLabel
        '
        Me.StatusLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(1214, 12)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(17, 17)
        Me.StatusLabel.TabIndex = 3
        Me.StatusLabel.Visible = False
        '
        'DateLabel
        '
        Me.DateLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(1142, 12)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(17, 17)
        Me.DateLabel.TabIndex = 2
        Me.DateLabel.Visible = False
        '
        'SummaryLabel
        '
        Me.SummaryLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummaryLabel.Location = New System.Drawing.Point(1182, 12)
        Me.SummaryLabel.Name = "SummaryLabel"
        Me.SummaryLabel.Size = New System.Drawing.Size(17, 17)
        Me.SummaryLabel.TabIndex = 1
        Me.SummaryLabel.Visible = False
        '
        'MainForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1234, 661)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "MainForm2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.Controls.Add(Me.DetailsGroup)
        Me.Controls.Add(Me.StatusGroup)
        Me.Controls.Add(Me.GenderGroup)
        Me.Controls.Add(Me.ButtonPanel)
        Me.Controls.Add(Me.AccessGroup)
        Me.Controls.Add(Me.ReportGroup)
        Me.Controls.Add(Me.ExportGroup)
        Me.Controls.Add(Me.BackupGroup)
        Me.Controls.Add(Me.SecurityGroup)
        Me.Controls.Add(Me.ContactGroup)
        Me.Controls.Add(Me.ListGroup)
        Me.Controls.Add(Me.FlagsGroup)
        Me.Controls.Add(Me.NoteTextBox)
        Me.Controls.Add(Me.NoteLabel)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.SummaryLabel)
        Me.DetailsGroup.ResumeLayout(False)
        Me.DetailsGroup.PerformLayout()
        Me.StatusGroup.ResumeLayout(False)
        Me.StatusGroup.PerformLayout()
        Me.GenderGroup.ResumeLayout(False)
        Me.ButtonPanel.ResumeLayout(False)
        Me.AccessGroup.ResumeLayout(False)
        Me.ReportGroup.ResumeLayout(False)
        Me.ExportGroup.ResumeLayout(False)
        Me.BackupGroup.ResumeLayout(False)
        Me.SecurityGroup.ResumeLayout(False)
        Me.ContactGroup.ResumeLayout(False)
        Me.ContactGroup.PerformLayout()
        Me.ListGroup.ResumeLayout(False)
        Me.FlagsGroup.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
