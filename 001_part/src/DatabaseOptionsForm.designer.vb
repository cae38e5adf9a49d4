Partial Friend NotInheritable Class DatabaseOptionsForm
    Inherits System.Windows.Forms.Form

    Private _components As System.ComponentModel.IContainer
    Private _helpTooltip As System.Windows.Forms.ToolTip

    Friend WithEvents HiddenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HiddenLabel As System.Windows.Forms.Label
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    Friend WithEvents ThirdButton As System.Windows.Forms.Button
    Friend WithEvents FourthButton As System.Windows.Forms.Button
    Friend WithEvents FifthButton As System.Windows.Forms.Button
    Friend WithEvents SixthButton As System.Windows.Forms.Button
    Friend WithEvents SeventhButton As System.Windows.Forms.Button
    Friend WithEvents EighthButton As System.Windows.Forms.Button
    Friend WithEvents NinthButton As System.Windows.Forms.Button
    Friend WithEvents TenthButton As System.Windows.Forms.Button
    Friend WithEvents OptionCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents OptionCheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents SectionGroup1 As System.Windows.Forms.GroupBox
    Friend WithEvents SectionGroup2 As System.Windows.Forms.GroupBox
    Friend WithEvents SectionGroup3 As System.Windows.Forms.GroupBox
    Friend WithEvents SectionGroup4 As System.Windows.Forms.GroupBox
    Friend WithEvents SectionGroup5 As System.Windows.Forms.GroupBox
    Friend WithEvents SectionGroup6 As System.Windows.Forms.GroupBox
    Friend WithEvents SectionGroup7 As System.Windows.Forms.GroupBox
    Friend WithEvents SectionGroup8 As System.Windows.Forms.GroupBox
    Friend WithEvents SectionGroup9 As System.Windows.Forms.GroupBox
    Friend WithEvents InputTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents InputTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents InputTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents InputTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents InputTextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents InputTextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents InputTextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents InputTextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents CaptionLabel1 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel2 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel3 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel4 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel5 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel6 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel7 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel8 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel9 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel10 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel11 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel12 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel13 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel14 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel15 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel16 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel17 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel18 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel19 As System.Windows.Forms.Label
    Friend WithEvents SelectionComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents SelectionComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents SelectionComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents SelectionComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents SelectionComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents SelectionComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents SelectionComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents SelectionComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents SelectionComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents SelectionComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents SelectionComboBox11 As System.Windows.Forms.ComboBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DatabaseOptionsForm))
        Me._helpTooltip = New System.Windows.Forms.ToolTip(Me._components)
        Me.ConnectionGroup = New System.Windows.Forms.GroupBox
        Me.HostTextBox = New System.Windows.Forms.TextBox
        Me.PortTextBox = New System.Windows.Forms.TextBox
        Me.UserTextBox = New System.Windows.Forms.TextBox
        Me.HostLabel = New System.Windows.Forms.Label
        Me.PortLabel = New System.Windows.Forms.Label
        Me.UserLabel = New System.Windows.Forms.Label
        Me.AuthGroup = New System.Windows.Forms.GroupBox
        Me.WindowsAuthRadio = New System.Windows.Forms.RadioButton
        Me.SqlAuthRadio = New System.Windows.Forms.RadioButton
        Me.HiddenTextBox = New System.Windows.Forms.TextBox
        Me.HiddenLabel = New System.Windows.Forms.Label
        Me.DatabaseLabel = New System.Windows.Forms.Label
        Me.TimeoutLabel = New System.Windows.Forms.Label
        Me.ServerLabel = New System.Windows.Forms.Label
        Me.MainPanel = New System.Windows.Forms.Panel
        Me.FirstButton = New System.Windows.Forms.Button
        Me.SecondButton = New System.Windows.Forms.Button
        Me.ThirdButton = New System.Windows.Forms.Button
        Me.OptionCheckBox1 = New System.Windows.Forms.CheckBox
        Me.SectionGroup1 = New System.Windows.Forms.GroupBox
        Me.OptionCheckBox2 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox3 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox4 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox5 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox6 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox7 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox8 = New System.Windows.Forms.CheckBox
        Me.SectionGroup2 = New System.Windows.Forms.GroupBox
        Me.OptionCheckBox9 = New System.Windows.Forms.CheckBox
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
        Me.SectionGroup3 = New System.Windows.Forms.GroupBox
        Me.OptionCheckBox21 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox22 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox23 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox24 = New System.Windows.Forms.CheckBox
        Me.SectionGroup4 = New System.Windows.Forms.GroupBox
        Me.OptionCheckBox25 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox26 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox27 = New System.Windows.Forms.CheckBox
        Me.SectionGroup5 = New System.Windows.Forms.GroupBox
        Me.OptionCheckBox28 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox29 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox30 = New System.Windows.Forms.CheckBox
        Me.SectionGroup6 = New System.Windows.Forms.GroupBox
        Me.InputTextBox1 = New System.Windows.Forms.TextBox
        Me.InputTextBox2 = New System.Windows.Forms.TextBox
        Me.InputTextBox3 = New System.Windows.Forms.TextBox
        Me.InputTextBox4 = New System.Windows.Forms.TextBox
        Me.InputTextBox5 = New System.Windows.Forms.TextBox
        Me.CaptionLabel1 = New System.Windows.Forms.Label
        Me.CaptionLabel2 = New System.Windows.Forms.Label
        Me.CaptionLabel3 = New System.Windows.Forms.Label
        Me.CaptionLabel4 = New System.Windows.Forms.Label
        Me.CaptionLabel5 = New System.Windows.Forms.Label
        Me.SectionGroup7 = New System.Windows.Forms.GroupBox
        Me.SelectionComboBox1 = New System.Windows.Forms.ComboBox
        Me.SelectionComboBox2 = New System.Windows.Forms.ComboBox
        Me.SelectionComboBox3 = New System.Windows.Forms.ComboBox
        Me.SelectionComboBox4 = New System.Windows.Forms.ComboBox
        Me.SelectionComboBox5 = New System.Windows.Forms.ComboBox
        Me.FourthButton = New System.Windows.Forms.Button
        Me.FifthButton = New System.Windows.Forms.Button
        Me.SixthButton = New System.Windows.Forms.Button
        Me.SeventhButton = New System.Windows.Forms.Button
        Me.CaptionLabel6 = New System.Windows.Forms.Label
        Me.CaptionLabel7 = New System.Windows.Forms.Label
        Me.CaptionLabel8 = New System.Windows.Forms.Label
        Me.CaptionLabel9 = New System.Windows.Forms.Label
        Me.CaptionLabel10 = New System.Windows.Forms.Label
        Me.SectionGroup8 = New System.Windows.Forms.GroupBox
        Me.OptionCheckBox31 = New System.Windows.Forms.CheckBox
        Me.OptionCheckBox32 = New System.Windows.Forms.CheckBox
        Me.SectionGroup9 = New System.Windows.Forms.GroupBox
        Me.CaptionLabel11 = New System.Windows.Forms.Label
        Me.InputTextBox6 = New System.Windows.Forms.TextBox
        Me.CaptionLabel12 = New System.Windows.Forms.Label
        Me.SelectionComboBox6 = New System.Windows.Forms.ComboBox
        Me.CaptionLabel13 = New System.Windows.Forms.Label
        Me.InputTextBox7 = New System.Windows.Forms.TextBox
        Me.CaptionLabel14 = New System.Windows.Forms.Label
        Me.CaptionLabel15 = New System.Windows.Forms.Label
        Me.SelectionComboBox7 = New System.Windows.Forms.ComboBox
        Me.SelectionComboBox8 = New System.Windows.Forms.ComboBox
        Me.InputTextBox8 = New System.Windows.Forms.TextBox
        Me.EighthButton = New System.Windows.Forms.Button
        Me.NinthButton = New System.Windows.Forms.Button
        Me.SelectionComboBox9 = New System.Windows.Forms.ComboBox
        Me.SelectionComboBox10 = New System.Windows.Forms.ComboBox
        Me.SelectionComboBox11 = New System.Windows.Forms.ComboBox
        Me.TenthButton = New System.Windows.Forms.Button
        Me.CaptionLabel16 = New System.Windows.Forms.Label
        Me.CaptionLabel17 = New System.Windows.Forms.Label
        Me.CaptionLabel18 = New System.Windows.Forms.Label
        Me.CaptionLabel19 = New System.Windows.Forms.Label
        Me.ConnectionGroup.SuspendLayout()
        Me.AuthGroup.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        Me.SectionGroup1.SuspendLayout()
        Me.SectionGroup2.SuspendLayout()
        Me.SectionGroup3.SuspendLayout()
        Me.SectionGroup4.SuspendLayout()
        Me.SectionGroup5.SuspendLayout()
        Me.SectionGroup6.SuspendLayout()
        Me.SectionGroup7.SuspendLayout()
        Me.SectionGroup8.SuspendLayout()
        Me.SectionGroup9.SuspendLayout()
        Me.SuspendLayout()
        '
        'ConnectionGroup
        '
        Me.ConnectionGroup.BackColor = System.Drawing.Color.White
        Me.ConnectionGroup.Controls.Add(Me.HostTextBox)
        Me.ConnectionGroup.Controls.Add(Me.PortTextBox)
        Me.ConnectionGroup.Controls.Add(Me.UserTextBox)
        Me.ConnectionGroup.Controls.Add(Me.HostLabel)
        Me.ConnectionGroup.Controls.Add(Me.PortLabel)
        Me.ConnectionGroup.Controls.Add(Me.UserLabel)
        Me.ConnectionGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConnectionGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ConnectionGroup.Location = New System.Drawing.Point(40, 40)
        Me.ConnectionGroup.Name = "GroupBox1"
        Me.ConnectionGroup.Padding = New System.Windows.Forms.Padding(0)
        Me.ConnectionGroup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ConnectionGroup.Size = New System.Drawing.Size(400, 129)
        Me.ConnectionGroup.TabIndex = 87
        Me.ConnectionGroup.TabStop = False
        Me.ConnectionGroup.Text = "  Setup Database Password    "
        '
        'HostTextBox
        '
        Me.HostTextBox.AcceptsReturn = True
        Me.HostTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.HostTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HostTextBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HostTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HostTextBox.Location = New System.Drawing.Point(130, 56)
        Me.HostTextBox.MaxLength = 0
        Me.HostTextBox.Name = "ipd_dba"
        Me.HostTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HostTextBox.Size = New System.Drawing.Size(233, 23)
        Me.HostTextBox.TabIndex = 92
        '
        'PortTextBox
        '
        Me.PortTextBox.AcceptsReturn = True
        Me.PortTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.PortTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PortTextBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PortTextBox.Location = New System.Drawing.Point(130, 85)
        Me.PortTextBox.MaxLength = 0
        Me.PortTextBox.Name = "udp_dba"
        Me.PortTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PortTextBox.Size = New System.Drawing.Size(233, 23)
        Me.PortTextBox.TabIndex = 91
        '
        'UserTextBox
        '
        Me.UserTextBox.AcceptsReturn = True
        Me.UserTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.UserTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UserTextBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.UserTextBox.Location = New System.Drawing.Point(130, 27)
        Me.UserTextBox.MaxLength = 0
        Me.UserTextBox.Name = "nam_dba"
        Me.UserTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UserTextBox.Size = New System.Drawing.Size(233, 23)
        Me.UserTextBox.TabIndex = 90
        '
        'HostLabel
        '
        Me.HostLabel.BackColor = System.Drawing.Color.Transparent
        Me.HostLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.HostLabel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HostLabel.ForeColor = System.Drawing.Color.Black
        Me.HostLabel.Location = New System.Drawing.Point(32, 64)
        Me.HostLabel.Name = "Label4"
        Me.HostLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HostLabel.Size = New System.Drawing.Size(49, 17)
        Me.HostLabel.TabIndex = 93
        Me.HostLabel.Text = "IPADDRESS"
        '
        'PortLabel
        '
        Me.PortLabel.BackColor = System.Drawing.Color.Transparent
        Me.PortLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PortLabel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortLabel.ForeColor = System.Drawing.Color.Black
        Me.PortLabel.Location = New System.Drawing.Point(32, 32)
        Me.PortLabel.Name = "Label3"
        Me.PortLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PortLabel.Size = New System.Drawing.Size(57, 21)
        Me.PortLabel.TabIndex = 89
        Me.PortLabel.Tag = "USER NAME"
        Me.PortLabel.Text = "USER NAME"
        '
        'UserLabel
        '
        Me.UserLabel.BackColor = System.Drawing.Color.Transparent
        Me.UserLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.UserLabel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserLabel.ForeColor = System.Drawing.Color.Black
        Me.UserLabel.Location = New System.Drawing.Point(32, 96)
        Me.UserLabel.Name = "Label2"
        Me.UserLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UserLabel.Size = New System.Drawing.Size(57, 17)
        Me.UserLabel.TabIndex = 88
        Me.UserLabel.Text = StringTable.GetString(-1176784715)
        '
        'AuthGroup
        '
        Me.AuthGroup.BackColor = System.Drawing.Color.White
        Me.AuthGroup.Controls.Add(Me.WindowsAuthRadio)
        Me.AuthGroup.Controls.Add(Me.SqlAuthRadio)
        Me.AuthGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuthGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AuthGroup.Location = New System.Drawing.Point(40, 519)
        Me.AuthGroup.Name = "GroupBox2"
        Me.AuthGroup.Padding = New System.Windows.Forms.Padding(0)
        Me.AuthGroup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AuthGroup.Size = New System.Drawing.Size(400, 60)
        Me.AuthGroup.TabIndex = 71
        Me.AuthGroup.TabStop = False
        Me.AuthGroup.Text = "Mode Dummy"
        '
        'WindowsAuthRadio
        '
        Me.WindowsAuthRadio.BackColor = System.Drawing.Color.White
        Me.WindowsAuthRadio.Cursor = System.Windows.Forms.Cursors.Default
        Me.WindowsAuthRadio.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WindowsAuthRadio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WindowsAuthRadio.Location = New System.Drawing.Point(24, 24)
        Me.WindowsAuthRadio.Name = "Rad_dummy_tdk"
        Me.WindowsAuthRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WindowsAuthRadio.Size = New System.Drawing.Size(80, 20)
        Me.WindowsAuthRadio.TabIndex = 73
        Me.WindowsAuthRadio.TabStop = True
        Me.WindowsAuthRadio.Text = "Tidak"
        Me.WindowsAuthRadio.UseVisualStyleBackColor = False
        '
        'SqlAuthRadio
        '
        Me.SqlAuthRadio.BackColor = System.Drawing.Color.White
        Me.SqlAuthRadio.Cursor = System.Windows.Forms.Cursors.Default
        Me.SqlAuthRadio.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SqlAuthRadio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SqlAuthRadio.Location = New System.Drawing.Point(111, 24)
        Me.SqlAuthRadio.Name = "Rad_dummy_ya"
        Me.SqlAuthRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SqlAuthRadio.Size = New System.Drawing.Size(80, 20)
        Me.SqlAuthRadio.TabIndex = 72
        Me.SqlAuthRadio.TabStop = True
        Me.SqlAuthRadio.Text = "Ya"
        Me.SqlAuthRadio.UseVisualStyleBackColor = False
        '
        'HiddenTextBox
        '
        Me.HiddenTextBox.AcceptsReturn = True
        Me.HiddenTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.HiddenTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HiddenTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HiddenTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HiddenTextBox.Location = New System.Drawing.Point(1070, 12)
        Me.HiddenTextBox.MaxLength = 0
        Me.HiddenTextBox.Name = "Label22"
        Me.HiddenTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HiddenTextBox.Size = New System.Drawing.Size(17, 20)
        Me.HiddenTextBox.TabIndex = 0
        Me.HiddenTextBox.Visible = False
        '
        'HiddenLabel
        '
        Me.HiddenLabel.BackColor = System.Drawing.SystemColors.Window
        Me.HiddenLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HiddenLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.HiddenLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HiddenLabel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HiddenLabel.Location = New System.Drawing.Point(1102, 12)
        Me.HiddenLabel.Name = "Label21"
        Me.HiddenLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HiddenLabel.Size = New System.Drawing.Size(17, 17)
        Me.HiddenLabel.TabIndex = 4
        Me.HiddenLabel.Tag = "-"
        Me.HiddenLabel.Visible = False
        '
        'DatabaseLabel
        '
        Me.DatabaseLabel.BackColor = System.Drawing.SystemColors.Window
        Me.DatabaseLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DatabaseLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.DatabaseLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatabaseLabel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DatabaseLabel.Location = New System.Drawing.Point(1214, 12)
        Me.DatabaseLabel.Name = "Label20"
        Me.DatabaseLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DatabaseLabel.Size = New System.Drawing.Size(17, 17)
        Me.DatabaseLabel.TabIndex = 3
        Me.DatabaseLabel.Tag = "-"
        Me.DatabaseLabel.Visible = False
        '
        'TimeoutLabel
        '
        Me.TimeoutLabel.BackColor = System.Drawing.SystemColors.Window
        Me.TimeoutLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeoutLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TimeoutLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeoutLabel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeoutLabel.Location = New System.Drawing.Point(1142, 12)
        Me.TimeoutLabel.Name = "Label17"
        Me.TimeoutLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TimeoutLabel.Size = New System.Drawing.Size(17, 17)
        Me.TimeoutLabel.TabIndex = 2
        Me.TimeoutLabel.Tag = "-"
        Me.TimeoutLabel.Visible = False
        '
        'ServerLabel
        '
        Me.ServerLabel.BackColor = System.Drawing.SystemColors.Window
        Me.ServerLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServerLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ServerLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServerLabel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ServerLabel.Location = New System.Drawing.Point(1182, 12)
        Me.ServerLabel.Name = "Label14"
        Me.ServerLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ServerLabel.Size = New System.Drawing.Size(17, 17)
        Me.ServerLabel.TabIndex = 1
        Me.ServerLabel.Tag = "-"
        Me.ServerLabel.Visible = False
        '
        'MainPanel
        '
        Me.MainPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.MainPanel.CausesValidation = False
        Me.MainPanel.Controls.Add(Me.FirstButton)
        Me.MainPanel.Controls.Add(Me.SecondButton)
        Me.MainPanel.Controls.Add(Me.ThirdButton)
        Me.MainPanel.Controls.Add(Me.OptionCheckBox1)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MainPanel.Location = New System.Drawing.Point(0, 592)
        Me.MainPanel.Name = "Panel3"
        Me.MainPanel.Size = New System.Drawing.Size(1234, 69)
        Me.MainPanel.TabIndex = 92
        '
        'FirstButton
        '
        Me.FirstButton.FlatAppearance.BorderSize = 0
        Me.FirstButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FirstButton.Font = New System.Drawing.Font("Trebuchet MS", 11.25!)
        Me.FirstButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.FirstButton.Image = Resources2.GetBitmap39()
        Me.FirstButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FirstButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FirstButton.Location = New System.Drawing.Point(322, 10)
        Me.FirstButton.Name = "Cmd_batal"
        Me.FirstButton.Size = New System.Drawing.Size(150, 46)
        Me.FirstButton.TabIndex = 123
        Me.FirstButton.Text = "BATAL"
        Me.FirstButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.FirstButton.UseVisualStyleBackColor = True
        '
        'SecondButton
        '
        Me.SecondButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.SecondButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.SecondButton.FlatAppearance.BorderSize = 0
        Me.SecondButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SecondButton.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.SecondButton.Image = Resources2.GetBitmap43()
        Me.SecondButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SecondButton.Location = New System.Drawing.Point(10, 10)
        Me.SecondButton.Name = "Cmd_setup"
        Me.SecondButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SecondButton.Size = New System.Drawing.Size(150, 46)
        Me.SecondButton.TabIndex = 68
        Me.SecondButton.Text = "SETUP"
        Me.SecondButton.UseVisualStyleBackColor = False
        '
        'ThirdButton
        '
        Me.ThirdButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.ThirdButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.ThirdButton.FlatAppearance.BorderSize = 0
        Me.ThirdButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ThirdButton.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ThirdButton.Image = CType(resources.GetObject("Cmd_simpan_setup.Image"), System.Drawing.Image)
        Me.ThirdButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ThirdButton.Location = New System.Drawing.Point(166, 10)
        Me.ThirdButton.Name = "Cmd_simpan_setup"
        Me.ThirdButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ThirdButton.Size = New System.Drawing.Size(150, 46)
        Me.ThirdButton.TabIndex = 67
        Me.ThirdButton.Text = "SIMPAN"
        Me.ThirdButton.UseVisualStyleBackColor = False
        '
        'OptionCheckBox1
        '
        Me.OptionCheckBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.OptionCheckBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox1.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.OptionCheckBox1.Location = New System.Drawing.Point(716, 25)
        Me.OptionCheckBox1.Name = "CheckBox1"
        Me.OptionCheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox1.Size = New System.Drawing.Size(145, 29)
        Me.OptionCheckBox1.TabIndex = 65
        Me.OptionCheckBox1.Text = "Program Komunikasi"
        Me.OptionCheckBox1.UseVisualStyleBackColor = False
        '
        'SectionGroup1
        '
        Me.SectionGroup1.BackColor = System.Drawing.Color.White
        Me.SectionGroup1.Controls.Add(Me.OptionCheckBox2)
        Me.SectionGroup1.Controls.Add(Me.OptionCheckBox3)
        Me.SectionGroup1.Controls.Add(Me.OptionCheckBox4)
        Me.SectionGroup1.Controls.Add(Me.OptionCheckBox5)
        Me.SectionGroup1.Controls.Add(Me.OptionCheckBox6)
        Me.SectionGroup1.Controls.Add(Me.OptionCheckBox7)
        Me.SectionGroup1.Controls.Add(Me.OptionCheckBox8)
        Me.SectionGroup1.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.SectionGroup1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SectionGroup1.Location = New System.Drawing.Point(446, 186)
        Me.SectionGroup1.Name = "GroupBox4"
        Me.SectionGroup1.Padding = New System.Windows.Forms.Padding(0)
        Me.SectionGroup1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SectionGroup1.Size = New System.Drawing.Size(400, 104)
        Me.SectionGroup1.TabIndex = 134
        Me.SectionGroup1.TabStop = False
        Me.SectionGroup1.Text = "Grafik Short"
        '
        'OptionCheckBox2
        '
        Me.OptionCheckBox2.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox2.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.OptionCheckBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCheckBox2.Location = New System.Drawing.Point(16, 32)
        Me.OptionCheckBox2.Name = "chk_temp_shortICsum"
        Me.OptionCheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox2.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox2.TabIndex = 51
        Me.OptionCheckBox2.Text = "IC SUM"
        Me.OptionCheckBox2.UseVisualStyleBackColor = False
        '
        'OptionCheckBox3
        '
        Me.OptionCheckBox3.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox3.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.OptionCheckBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCheckBox3.Location = New System.Drawing.Point(208, 30)
        Me.OptionCheckBox3.Name = "chk_temp_shortprec"
        Me.OptionCheckBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox3.Size = New System.Drawing.Size(89, 23)
        Me.OptionCheckBox3.TabIndex = 50
        Me.OptionCheckBox3.Text = "PREC"
        Me.OptionCheckBox3.UseVisualStyleBackColor = False
        '
        'OptionCheckBox4
        '
        Me.OptionCheckBox4.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox4.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.OptionCheckBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCheckBox4.Location = New System.Drawing.Point(112, 32)
        Me.OptionCheckBox4.Name = "chk_temp_shortLintaskon"
        Me.OptionCheckBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox4.Size = New System.Drawing.Size(73, 23)
        Me.OptionCheckBox4.TabIndex = 49
        Me.OptionCheckBox4.Text = "TEMPERATUR"
        Me.OptionCheckBox4.UseVisualStyleBackColor = False
        '
        'OptionCheckBox5
        '
        Me.OptionCheckBox5.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox5.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.OptionCheckBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCheckBox5.Location = New System.Drawing.Point(16, 63)
        Me.OptionCheckBox5.Name = "chk_temp_shortmoist"
        Me.OptionCheckBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox5.Size = New System.Drawing.Size(89, 23)
        Me.OptionCheckBox5.TabIndex = 48
        Me.OptionCheckBox5.Text = "MOISTURE"
        Me.OptionCheckBox5.UseVisualStyleBackColor = False
        '
        'OptionCheckBox6
        '
        Me.OptionCheckBox6.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptionCheckBox6.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.OptionCheckBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCheckBox6.Location = New System.Drawing.Point(304, 29)
        Me.OptionCheckBox6.Name = "chk_temp_shortket"
        Me.OptionCheckBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox6.Size = New System.Drawing.Size(73, 23)
        Me.OptionCheckBox6.TabIndex = 47
        Me.OptionCheckBox6.Text = "KETERANGAN"
        Me.OptionCheckBox6.UseVisualStyleBackColor = False
        '
        'OptionCheckBox7
        '
        Me.OptionCheckBox7.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox7.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox7.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.OptionCheckBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCheckBox7.Location = New System.Drawing.Point(208, 63)
        Me.OptionCheckBox7.Name = "chk_temp_shortIC"
        Me.OptionCheckBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox7.Size = New System.Drawing.Size(65, 23)
        Me.OptionCheckBox7.TabIndex = 46
        Me.OptionCheckBox7.Text = "IC NI"
        Me.OptionCheckBox7.UseVisualStyleBackColor = False
        '
        'OptionCheckBox8
        '
        Me.OptionCheckBox8.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox8.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox8.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.OptionCheckBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCheckBox8.Location = New System.Drawing.Point(112, 63)
        Me.OptionCheckBox8.Name = "chk_temp_shorthari"
        Me.OptionCheckBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox8.Size = New System.Drawing.Size(81, 23)
        Me.OptionCheckBox8.TabIndex = 45
        Me.OptionCheckBox8.Text = "Hari"
        Me.OptionCheckBox8.UseVisualStyleBackColor = False
        '
        'SectionGroup2
        '
        Me.SectionGroup2.BackColor = System.Drawing.Color.White
        Me.SectionGroup2.Controls.Add(Me.OptionCheckBox9)
        Me.SectionGroup2.Controls.Add(Me.OptionCheckBox10)
        Me.SectionGroup2.Controls.Add(Me.OptionCheckBox11)
        Me.SectionGroup2.Controls.Add(Me.OptionCheckBox12)
        Me.SectionGroup2.Controls.Add(Me.OptionCheckBox13)
        Me.SectionGroup2.Controls.Add(Me.OptionCheckBox14)
        Me.SectionGroup2.Controls.Add(Me.OptionCheckBox15)
        Me.SectionGroup2.Controls.Add(Me.OptionCheckBox16)
        Me.SectionGroup2.Controls.Add(Me.OptionCheckBox17)
        Me.SectionGroup2.Controls.Add(Me.OptionCheckBox18)
        Me.SectionGroup2.Controls.Add(Me.OptionCheckBox19)
        Me.SectionGroup2.Controls.Add(Me.OptionCheckBox20)
        Me.SectionGroup2.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.SectionGroup2.ForeColor = System.Drawing.Color.Black
        Me.SectionGroup2.Location = New System.Drawing.Point(446, 40)
        Me.SectionGroup2.Name = "GroupBox10"
        Me.SectionGroup2.Padding = New System.Windows.Forms.Padding(0)
        Me.SectionGroup2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SectionGroup2.Size = New System.Drawing.Size(400, 138)
        Me.SectionGroup2.TabIndex = 133
        Me.SectionGroup2.TabStop = False
        Me.SectionGroup2.Text = "CHECKBOX LOKASI"
        '
        'OptionCheckBox9
        '
        Me.OptionCheckBox9.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox9.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox9.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox9.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox9.ForeColor = System.Drawing.Color.Black
        Me.OptionCheckBox9.Location = New System.Drawing.Point(304, 32)
        Me.OptionCheckBox9.Name = "Label45"
        Me.OptionCheckBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox9.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox9.TabIndex = 35
        Me.OptionCheckBox9.Text = "JENIS LIMBAH"
        Me.OptionCheckBox9.UseVisualStyleBackColor = False
        '
        'OptionCheckBox10
        '
        Me.OptionCheckBox10.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox10.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox10.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox10.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox10.ForeColor = System.Drawing.Color.Black
        Me.OptionCheckBox10.Location = New System.Drawing.Point(16, 63)
        Me.OptionCheckBox10.Name = "Label_Nama_Jenis_Kandang"
        Me.OptionCheckBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox10.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox10.TabIndex = 43
        Me.OptionCheckBox10.Text = "BUKA TUTUP"
        Me.OptionCheckBox10.UseVisualStyleBackColor = False
        '
        'OptionCheckBox11
        '
        Me.OptionCheckBox11.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox11.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox11.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox11.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox11.ForeColor = System.Drawing.Color.Black
        Me.OptionCheckBox11.Location = New System.Drawing.Point(112, 96)
        Me.OptionCheckBox11.Name = "Label38"
        Me.OptionCheckBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox11.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox11.TabIndex = 42
        Me.OptionCheckBox11.Text = "MISTING"
        Me.OptionCheckBox11.UseVisualStyleBackColor = False
        '
        'OptionCheckBox12
        '
        Me.OptionCheckBox12.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox12.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox12.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox12.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox12.ForeColor = System.Drawing.Color.Black
        Me.OptionCheckBox12.Location = New System.Drawing.Point(112, 63)
        Me.OptionCheckBox12.Name = "Cmb_jenis_Pakan"
        Me.OptionCheckBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox12.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox12.TabIndex = 41
        Me.OptionCheckBox12.Text = "SUARA"
        Me.OptionCheckBox12.UseVisualStyleBackColor = False
        '
        'OptionCheckBox13
        '
        Me.OptionCheckBox13.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox13.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox13.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox13.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox13.ForeColor = System.Drawing.Color.Black
        Me.OptionCheckBox13.Location = New System.Drawing.Point(112, 32)
        Me.OptionCheckBox13.Name = "Chk7"
        Me.OptionCheckBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox13.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox13.TabIndex = 40
        Me.OptionCheckBox13.Text = "LAMPU"
        Me.OptionCheckBox13.UseVisualStyleBackColor = False
        '
        'OptionCheckBox14
        '
        Me.OptionCheckBox14.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox14.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox14.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox14.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox14.ForeColor = System.Drawing.Color.Black
        Me.OptionCheckBox14.Location = New System.Drawing.Point(208, 96)
        Me.OptionCheckBox14.Name = "Cmb_jumlah_lokasi"
        Me.OptionCheckBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox14.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox14.TabIndex = 39
        Me.OptionCheckBox14.Text = "JENIS KIPAS"
        Me.OptionCheckBox14.UseVisualStyleBackColor = False
        '
        'OptionCheckBox15
        '
        Me.OptionCheckBox15.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox15.CausesValidation = False
        Me.OptionCheckBox15.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox15.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox15.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox15.ForeColor = System.Drawing.Color.Black
        Me.OptionCheckBox15.Location = New System.Drawing.Point(16, 96)
        Me.OptionCheckBox15.Name = "Cmb_jklima"
        Me.OptionCheckBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox15.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox15.TabIndex = 38
        Me.OptionCheckBox15.Text = "PEMANAS"
        Me.OptionCheckBox15.UseVisualStyleBackColor = False
        '
        'OptionCheckBox16
        '
        Me.OptionCheckBox16.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox16.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox16.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox16.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox16.ForeColor = System.Drawing.Color.Black
        Me.OptionCheckBox16.Location = New System.Drawing.Point(208, 32)
        Me.OptionCheckBox16.Name = "cmb_jenis_kandang"
        Me.OptionCheckBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox16.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox16.TabIndex = 37
        Me.OptionCheckBox16.Text = "CURTAIN"
        Me.OptionCheckBox16.UseVisualStyleBackColor = False
        '
        'OptionCheckBox17
        '
        Me.OptionCheckBox17.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox17.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox17.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox17.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox17.ForeColor = System.Drawing.Color.Black
        Me.OptionCheckBox17.Location = New System.Drawing.Point(208, 63)
        Me.OptionCheckBox17.Name = StringTable.GetString(-1176794098)
        Me.OptionCheckBox17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox17.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox17.TabIndex = 36
        Me.OptionCheckBox17.Text = StringTable.GetString(-1176794085)
        Me.OptionCheckBox17.UseVisualStyleBackColor = False
        '
        'OptionCheckBox18
        '
        Me.OptionCheckBox18.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox18.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox18.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox18.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox18.ForeColor = System.Drawing.Color.Black
        Me.OptionCheckBox18.Location = New System.Drawing.Point(16, 32)
        Me.OptionCheckBox18.Name = "Label37"
        Me.OptionCheckBox18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox18.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox18.TabIndex = 34
        Me.OptionCheckBox18.Text = "LAMPU"
        Me.OptionCheckBox18.UseVisualStyleBackColor = False
        '
        'OptionCheckBox19
        '
        Me.OptionCheckBox19.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox19.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox19.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox19.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox19.ForeColor = System.Drawing.Color.Black
        Me.OptionCheckBox19.Location = New System.Drawing.Point(304, 63)
        Me.OptionCheckBox19.Name = StringTable.GetString(-1176793662)
        Me.OptionCheckBox19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox19.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox19.TabIndex = 33
        Me.OptionCheckBox19.Text = StringTable.GetString(-1176793646)
        Me.OptionCheckBox19.UseVisualStyleBackColor = False
        '
        'OptionCheckBox20
        '
        Me.OptionCheckBox20.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox20.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox20.FlatAppearance.BorderSize = 0
        Me.OptionCheckBox20.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox20.ForeColor = System.Drawing.Color.Black
        Me.OptionCheckBox20.Location = New System.Drawing.Point(304, 96)
        Me.OptionCheckBox20.Name = "Label42"
        Me.OptionCheckBox20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox20.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheckBox20.TabIndex = 32
        Me.OptionCheckBox20.Text = "LIMBAH"
        Me.OptionCheckBox20.UseVisualStyleBackColor = False
        '
        'SectionGroup3
        '
        Me.SectionGroup3.BackColor = System.Drawing.Color.White
        Me.SectionGroup3.Controls.Add(Me.OptionCheckBox21)
        Me.SectionGroup3.Controls.Add(Me.OptionCheckBox22)
        Me.SectionGroup3.Controls.Add(Me.OptionCheckBox23)
        Me.SectionGroup3.Controls.Add(Me.OptionCheckBox24)
        Me.SectionGroup3.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SectionGroup3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SectionGroup3.Location = New System.Drawing.Point(446, 447)
        Me.SectionGroup3.Name = "GroupBox3"
        Me.SectionGroup3.Padding = New System.Windows.Forms.Padding(0)
        Me.SectionGroup3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SectionGroup3.Size = New System.Drawing.Size(400, 69)
        Me.SectionGroup3.TabIndex = 132
        Me.SectionGroup3.TabStop = False
        Me.SectionGroup3.Text = "Grafik Update"
        '
        'OptionCheckBox21
        '
        Me.OptionCheckBox21.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox21.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox21.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCheckBox21.Location = New System.Drawing.Point(16, 28)
        Me.OptionCheckBox21.Name = "chk_temp_shortMin"
        Me.OptionCheckBox21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox21.Size = New System.Drawing.Size(97, 20)
        Me.OptionCheckBox21.TabIndex = 70
        Me.OptionCheckBox21.Text = "Minimum"
        Me.OptionCheckBox21.UseVisualStyleBackColor = False
        '
        'OptionCheckBox22
        '
        Me.OptionCheckBox22.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox22.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox22.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCheckBox22.Location = New System.Drawing.Point(116, 28)
        Me.OptionCheckBox22.Name = "chk_temp_shortMax"
        Me.OptionCheckBox22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox22.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheckBox22.TabIndex = 69
        Me.OptionCheckBox22.Text = "Maximum"
        Me.OptionCheckBox22.UseVisualStyleBackColor = False
        '
        'OptionCheckBox23
        '
        Me.OptionCheckBox23.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox23.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox23.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCheckBox23.Location = New System.Drawing.Point(208, 28)
        Me.OptionCheckBox23.Name = "chk_temp_shortAvg"
        Me.OptionCheckBox23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox23.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheckBox23.TabIndex = 68
        Me.OptionCheckBox23.Text = "Rata-Rata"
        Me.OptionCheckBox23.UseVisualStyleBackColor = False
        '
        'OptionCheckBox24
        '
        Me.OptionCheckBox24.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox24.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox24.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCheckBox24.Location = New System.Drawing.Point(299, 28)
        Me.OptionCheckBox24.Name = "chk_temp_shortNow"
        Me.OptionCheckBox24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox24.Size = New System.Drawing.Size(97, 20)
        Me.OptionCheckBox24.TabIndex = 67
        Me.OptionCheckBox24.Text = "Luwet"
        Me.OptionCheckBox24.UseVisualStyleBackColor = False
        Me.OptionCheckBox24.Visible = False
        '
        'SectionGroup4
        '
        Me.SectionGroup4.BackColor = System.Drawing.Color.White
        Me.SectionGroup4.Controls.Add(Me.OptionCheckBox25)
        Me.SectionGroup4.Controls.Add(Me.OptionCheckBox26)
        Me.SectionGroup4.Controls.Add(Me.OptionCheckBox27)
        Me.SectionGroup4.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SectionGroup4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SectionGroup4.Location = New System.Drawing.Point(446, 372)
        Me.SectionGroup4.Name = "GroupBox13"
        Me.SectionGroup4.Padding = New System.Windows.Forms.Padding(0)
        Me.SectionGroup4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SectionGroup4.Size = New System.Drawing.Size(400, 69)
        Me.SectionGroup4.TabIndex = 131
        Me.SectionGroup4.TabStop = False
        Me.SectionGroup4.Text = "Send Program"
        '
        'OptionCheckBox25
        '
        Me.OptionCheckBox25.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox25.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox25.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCheckBox25.Location = New System.Drawing.Point(16, 28)
        Me.OptionCheckBox25.Name = "chk_sendMilis"
        Me.OptionCheckBox25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox25.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheckBox25.TabIndex = 59
        Me.OptionCheckBox25.Text = "Milisecond"
        Me.OptionCheckBox25.UseVisualStyleBackColor = False
        '
        'OptionCheckBox26
        '
        Me.OptionCheckBox26.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox26.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox26.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCheckBox26.Location = New System.Drawing.Point(112, 28)
        Me.OptionCheckBox26.Name = "chk_send_jam"
        Me.OptionCheckBox26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox26.Size = New System.Drawing.Size(73, 20)
        Me.OptionCheckBox26.TabIndex = 58
        Me.OptionCheckBox26.Text = "Jam"
        Me.OptionCheckBox26.UseVisualStyleBackColor = False
        '
        'OptionCheckBox27
        '
        Me.OptionCheckBox27.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox27.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox27.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCheckBox27.Location = New System.Drawing.Point(192, 28)
        Me.OptionCheckBox27.Name = "chk_sendSinyal"
        Me.OptionCheckBox27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox27.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheckBox27.TabIndex = 57
        Me.OptionCheckBox27.Text = "Sinyal"
        Me.OptionCheckBox27.UseVisualStyleBackColor = False
        '
        'SectionGroup5
        '
        Me.SectionGroup5.BackColor = System.Drawing.Color.White
        Me.SectionGroup5.Controls.Add(Me.OptionCheckBox28)
        Me.SectionGroup5.Controls.Add(Me.OptionCheckBox29)
        Me.SectionGroup5.Controls.Add(Me.OptionCheckBox30)
        Me.SectionGroup5.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SectionGroup5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SectionGroup5.Location = New System.Drawing.Point(446, 296)
        Me.SectionGroup5.Name = "GroupBox5"
        Me.SectionGroup5.Padding = New System.Windows.Forms.Padding(0)
        Me.SectionGroup5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SectionGroup5.Size = New System.Drawing.Size(400, 69)
        Me.SectionGroup5.TabIndex = 130
        Me.SectionGroup5.TabStop = False
        Me.SectionGroup5.Text = "Grafik Long"
        '
        'OptionCheckBox28
        '
        Me.OptionCheckBox28.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox28.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox28.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCheckBox28.Location = New System.Drawing.Point(16, 28)
        Me.OptionCheckBox28.Name = "Chek3"
        Me.OptionCheckBox28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox28.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheckBox28.TabIndex = 55
        Me.OptionCheckBox28.Text = "Hari"
        Me.OptionCheckBox28.UseVisualStyleBackColor = False
        '
        'OptionCheckBox29
        '
        Me.OptionCheckBox29.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox29.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox29.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCheckBox29.Location = New System.Drawing.Point(112, 28)
        Me.OptionCheckBox29.Name = "Check2"
        Me.OptionCheckBox29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox29.Size = New System.Drawing.Size(73, 20)
        Me.OptionCheckBox29.TabIndex = 54
        Me.OptionCheckBox29.Text = "Bulan"
        Me.OptionCheckBox29.UseVisualStyleBackColor = False
        '
        'OptionCheckBox30
        '
        Me.OptionCheckBox30.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox30.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox30.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCheckBox30.Location = New System.Drawing.Point(192, 28)
        Me.OptionCheckBox30.Name = "Check1"
        Me.OptionCheckBox30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox30.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheckBox30.TabIndex = 53
        Me.OptionCheckBox30.Text = "Minggu"
        Me.OptionCheckBox30.UseVisualStyleBackColor = False
        '
        'SectionGroup6
        '
        Me.SectionGroup6.BackColor = System.Drawing.Color.White
        Me.SectionGroup6.Controls.Add(Me.InputTextBox1)
        Me.SectionGroup6.Controls.Add(Me.InputTextBox2)
        Me.SectionGroup6.Controls.Add(Me.InputTextBox3)
        Me.SectionGroup6.Controls.Add(Me.InputTextBox4)
        Me.SectionGroup6.Controls.Add(Me.InputTextBox5)
        Me.SectionGroup6.Controls.Add(Me.CaptionLabel1)
        Me.SectionGroup6.Controls.Add(Me.CaptionLabel2)
        Me.SectionGroup6.Controls.Add(Me.CaptionLabel3)
        Me.SectionGroup6.Controls.Add(Me.CaptionLabel4)
        Me.SectionGroup6.Controls.Add(Me.CaptionLabel5)
        Me.SectionGroup6.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.SectionGroup6.ForeColor = System.Drawing.Color.Black
        Me.SectionGroup6.Location = New System.Drawing.Point(852, 260)
        Me.SectionGroup6.Name = "GroupBox7"
        Me.SectionGroup6.Padding = New System.Windows.Forms.Padding(0)
        Me.SectionGroup6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SectionGroup6.Size = New System.Drawing.Size(330, 225)
        Me.SectionGroup6.TabIndex = 136
        Me.SectionGroup6.TabStop = False
        Me.SectionGroup6.Text = "INPUT ALARM"
        '
        'InputTextBox1
        '
        Me.InputTextBox1.AcceptsReturn = True
        Me.InputTextBox1.BackColor = System.Drawing.Color.White
        Me.InputTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InputTextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InputTextBox1.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.InputTextBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InputTextBox1.Location = New System.Drawing.Point(88, 43)
        Me.InputTextBox1.MaxLength = 0
        Me.InputTextBox1.Name = "chek_alarminput1"
        Me.InputTextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputTextBox1.Size = New System.Drawing.Size(209, 16)
        Me.InputTextBox1.TabIndex = 10
        '
        'InputTextBox2
        '
        Me.InputTextBox2.AcceptsReturn = True
        Me.InputTextBox2.BackColor = System.Drawing.Color.White
        Me.InputTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InputTextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InputTextBox2.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.InputTextBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InputTextBox2.Location = New System.Drawing.Point(88, 76)
        Me.InputTextBox2.MaxLength = 0
        Me.InputTextBox2.Name = "chek_alarminput6"
        Me.InputTextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputTextBox2.Size = New System.Drawing.Size(209, 16)
        Me.InputTextBox2.TabIndex = 9
        '
        'InputTextBox3
        '
        Me.InputTextBox3.AcceptsReturn = True
        Me.InputTextBox3.BackColor = System.Drawing.Color.White
        Me.InputTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InputTextBox3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InputTextBox3.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.InputTextBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InputTextBox3.Location = New System.Drawing.Point(88, 109)
        Me.InputTextBox3.MaxLength = 0
        Me.InputTextBox3.Name = "chek_alarminput5"
        Me.InputTextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputTextBox3.Size = New System.Drawing.Size(209, 16)
        Me.InputTextBox3.TabIndex = 8
        '
        'InputTextBox4
        '
        Me.InputTextBox4.AcceptsReturn = True
        Me.InputTextBox4.BackColor = System.Drawing.Color.White
        Me.InputTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InputTextBox4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InputTextBox4.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.InputTextBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InputTextBox4.Location = New System.Drawing.Point(88, 142)
        Me.InputTextBox4.MaxLength = 0
        Me.InputTextBox4.Name = "chek_alarminput4"
        Me.InputTextBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputTextBox4.Size = New System.Drawing.Size(209, 16)
        Me.InputTextBox4.TabIndex = 7
        '
        'InputTextBox5
        '
        Me.InputTextBox5.AcceptsReturn = True
        Me.InputTextBox5.BackColor = System.Drawing.Color.White
        Me.InputTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InputTextBox5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InputTextBox5.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.InputTextBox5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InputTextBox5.Location = New System.Drawing.Point(88, 175)
        Me.InputTextBox5.MaxLength = 0
        Me.InputTextBox5.Name = "checkalarminput7"
        Me.InputTextBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputTextBox5.Size = New System.Drawing.Size(209, 16)
        Me.InputTextBox5.TabIndex = 6
        '
        'CaptionLabel1
        '
        Me.CaptionLabel1.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel1.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel1.Location = New System.Drawing.Point(17, 177)
        Me.CaptionLabel1.Name = "chek_alarminput3"
        Me.CaptionLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel1.Size = New System.Drawing.Size(41, 23)
        Me.CaptionLabel1.TabIndex = 15
        Me.CaptionLabel1.Text = "TOP"
        '
        'CaptionLabel2
        '
        Me.CaptionLabel2.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel2.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.CaptionLabel2.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel2.Location = New System.Drawing.Point(16, 78)
        Me.CaptionLabel2.Name = "chk_alarminput8"
        Me.CaptionLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel2.Size = New System.Drawing.Size(57, 23)
        Me.CaptionLabel2.TabIndex = 14
        Me.CaptionLabel2.Text = "ALARM2"
        '
        'CaptionLabel3
        '
        Me.CaptionLabel3.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel3.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.CaptionLabel3.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel3.Location = New System.Drawing.Point(16, 45)
        Me.CaptionLabel3.Name = "chk_alarminput2"
        Me.CaptionLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel3.Size = New System.Drawing.Size(65, 23)
        Me.CaptionLabel3.TabIndex = 13
        Me.CaptionLabel3.Text = "BOTTOM"
        '
        'CaptionLabel4
        '
        Me.CaptionLabel4.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel4.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.CaptionLabel4.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel4.Location = New System.Drawing.Point(16, 144)
        Me.CaptionLabel4.Name = StringTable.GetString(-1176782945)
        Me.CaptionLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel4.Size = New System.Drawing.Size(65, 23)
        Me.CaptionLabel4.TabIndex = 12
        Me.CaptionLabel4.Text = "ALARM1"
        '
        'CaptionLabel5
        '
        Me.CaptionLabel5.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel5.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel5.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.CaptionLabel5.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel5.Location = New System.Drawing.Point(17, 111)
        Me.CaptionLabel5.Name = "Cmd_Choose_File"
        Me.CaptionLabel5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel5.Size = New System.Drawing.Size(57, 23)
        Me.CaptionLabel5.TabIndex = 11
        Me.CaptionLabel5.Text = StringTable.GetString(-1176785819)
        '
        'SectionGroup7
        '
        Me.SectionGroup7.BackColor = System.Drawing.Color.White
        Me.SectionGroup7.Controls.Add(Me.SelectionComboBox1)
        Me.SectionGroup7.Controls.Add(Me.SelectionComboBox2)
        Me.SectionGroup7.Controls.Add(Me.SelectionComboBox3)
        Me.SectionGroup7.Controls.Add(Me.SelectionComboBox4)
        Me.SectionGroup7.Controls.Add(Me.SelectionComboBox5)
        Me.SectionGroup7.Controls.Add(Me.FourthButton)
        Me.SectionGroup7.Controls.Add(Me.FifthButton)
        Me.SectionGroup7.Controls.Add(Me.SixthButton)
        Me.SectionGroup7.Controls.Add(Me.SeventhButton)
        Me.SectionGroup7.Controls.Add(Me.CaptionLabel6)
        Me.SectionGroup7.Controls.Add(Me.CaptionLabel7)
        Me.SectionGroup7.Controls.Add(Me.CaptionLabel8)
        Me.SectionGroup7.Controls.Add(Me.CaptionLabel9)
        Me.SectionGroup7.Controls.Add(Me.CaptionLabel10)
        Me.SectionGroup7.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.SectionGroup7.ForeColor = System.Drawing.Color.Black
        Me.SectionGroup7.Location = New System.Drawing.Point(852, 40)
        Me.SectionGroup7.Name = "GroupBox8"
        Me.SectionGroup7.Padding = New System.Windows.Forms.Padding(0)
        Me.SectionGroup7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SectionGroup7.Size = New System.Drawing.Size(330, 214)
        Me.SectionGroup7.TabIndex = 135
        Me.SectionGroup7.TabStop = False
        Me.SectionGroup7.Text = "NAMA LOKASI OUTPUT"
        '
        'SelectionComboBox1
        '
        Me.SelectionComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.SelectionComboBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelectionComboBox1.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.SelectionComboBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SelectionComboBox1.Location = New System.Drawing.Point(88, 164)
        Me.SelectionComboBox1.Name = "chk_lokasi1"
        Me.SelectionComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelectionComboBox1.Size = New System.Drawing.Size(137, 23)
        Me.SelectionComboBox1.TabIndex = 25
        '
        'SelectionComboBox2
        '
        Me.SelectionComboBox2.BackColor = System.Drawing.SystemColors.Window
        Me.SelectionComboBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelectionComboBox2.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.SelectionComboBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SelectionComboBox2.Location = New System.Drawing.Point(88, 65)
        Me.SelectionComboBox2.Name = "Txt_LokasiOutput1"
        Me.SelectionComboBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelectionComboBox2.Size = New System.Drawing.Size(137, 23)
        Me.SelectionComboBox2.TabIndex = 24
        '
        'SelectionComboBox3
        '
        Me.SelectionComboBox3.BackColor = System.Drawing.SystemColors.Window
        Me.SelectionComboBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelectionComboBox3.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.SelectionComboBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SelectionComboBox3.Location = New System.Drawing.Point(88, 131)
        Me.SelectionComboBox3.Name = "chk_lokasi8"
        Me.SelectionComboBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelectionComboBox3.Size = New System.Drawing.Size(137, 23)
        Me.SelectionComboBox3.TabIndex = 23
        '
        'SelectionComboBox4
        '
        Me.SelectionComboBox4.BackColor = System.Drawing.SystemColors.Window
        Me.SelectionComboBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelectionComboBox4.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.SelectionComboBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SelectionComboBox4.Location = New System.Drawing.Point(88, 32)
        Me.SelectionComboBox4.Name = "Cmb_NamaLokasi1"
        Me.SelectionComboBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelectionComboBox4.Size = New System.Drawing.Size(137, 23)
        Me.SelectionComboBox4.TabIndex = 22
        '
        'SelectionComboBox5
        '
        Me.SelectionComboBox5.BackColor = System.Drawing.SystemColors.Window
        Me.SelectionComboBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelectionComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectionComboBox5.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.SelectionComboBox5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SelectionComboBox5.Location = New System.Drawing.Point(88, 98)
        Me.SelectionComboBox5.Name = "chk_lokasi7"
        Me.SelectionComboBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelectionComboBox5.Size = New System.Drawing.Size(137, 23)
        Me.SelectionComboBox5.TabIndex = 21
        '
        'FourthButton
        '
        Me.FourthButton.BackColor = System.Drawing.Color.White
        Me.FourthButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.FourthButton.FlatAppearance.BorderSize = 0
        Me.FourthButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FourthButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.FourthButton.Location = New System.Drawing.Point(243, 27)
        Me.FourthButton.Name = "Txt_LokasiOutput2"
        Me.FourthButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FourthButton.Size = New System.Drawing.Size(80, 29)
        Me.FourthButton.TabIndex = 20
        Me.FourthButton.Text = "EDIT"
        Me.FourthButton.UseVisualStyleBackColor = False
        '
        'FifthButton
        '
        Me.FifthButton.BackColor = System.Drawing.Color.White
        Me.FifthButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.FifthButton.FlatAppearance.BorderSize = 0
        Me.FifthButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FifthButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FifthButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.FifthButton.Location = New System.Drawing.Point(243, 61)
        Me.FifthButton.Name = "chk_lokasi6"
        Me.FifthButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FifthButton.Size = New System.Drawing.Size(80, 29)
        Me.FifthButton.TabIndex = 19
        Me.FifthButton.Text = "EDIT"
        Me.FifthButton.UseVisualStyleBackColor = False
        '
        'SixthButton
        '
        Me.SixthButton.BackColor = System.Drawing.Color.White
        Me.SixthButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.SixthButton.FlatAppearance.BorderSize = 0
        Me.SixthButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SixthButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SixthButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.SixthButton.Location = New System.Drawing.Point(243, 126)
        Me.SixthButton.Name = "Txt_LokasiOutput3"
        Me.SixthButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SixthButton.Size = New System.Drawing.Size(80, 29)
        Me.SixthButton.TabIndex = 18
        Me.SixthButton.Text = "EDIT"
        Me.SixthButton.UseVisualStyleBackColor = False
        '
        'SeventhButton
        '
        Me.SeventhButton.BackColor = System.Drawing.Color.White
        Me.SeventhButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.SeventhButton.FlatAppearance.BorderSize = 0
        Me.SeventhButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SeventhButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeventhButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.SeventhButton.Location = New System.Drawing.Point(243, 159)
        Me.SeventhButton.Name = "chk_lokasi5"
        Me.SeventhButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SeventhButton.Size = New System.Drawing.Size(80, 29)
        Me.SeventhButton.TabIndex = 17
        Me.SeventhButton.Text = "EDIT"
        Me.SeventhButton.UseVisualStyleBackColor = False
        '
        'CaptionLabel6
        '
        Me.CaptionLabel6.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel6.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel6.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel6.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel6.Location = New System.Drawing.Point(17, 166)
        Me.CaptionLabel6.Name = "Txt_LokasiOutput4"
        Me.CaptionLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel6.Size = New System.Drawing.Size(41, 23)
        Me.CaptionLabel6.TabIndex = 30
        Me.CaptionLabel6.Text = "TOP"
        '
        'CaptionLabel7
        '
        Me.CaptionLabel7.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel7.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel7.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel7.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel7.Location = New System.Drawing.Point(16, 69)
        Me.CaptionLabel7.Name = "chk_lokasi4"
        Me.CaptionLabel7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel7.Size = New System.Drawing.Size(57, 23)
        Me.CaptionLabel7.TabIndex = 29
        Me.CaptionLabel7.Text = "ALARM2"
        '
        'CaptionLabel8
        '
        Me.CaptionLabel8.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel8.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel8.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel8.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel8.Location = New System.Drawing.Point(16, 36)
        Me.CaptionLabel8.Name = "Txt_LokasiOutput5"
        Me.CaptionLabel8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel8.Size = New System.Drawing.Size(65, 23)
        Me.CaptionLabel8.TabIndex = 28
        Me.CaptionLabel8.Text = "BOTTOM"
        '
        'CaptionLabel9
        '
        Me.CaptionLabel9.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel9.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel9.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel9.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel9.Location = New System.Drawing.Point(17, 136)
        Me.CaptionLabel9.Name = "chk_lokasi3"
        Me.CaptionLabel9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel9.Size = New System.Drawing.Size(65, 23)
        Me.CaptionLabel9.TabIndex = 27
        Me.CaptionLabel9.Text = "ALARM1"
        '
        'CaptionLabel10
        '
        Me.CaptionLabel10.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel10.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel10.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel10.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel10.Location = New System.Drawing.Point(16, 103)
        Me.CaptionLabel10.Name = "Txt_LokasiOutput6"
        Me.CaptionLabel10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel10.Size = New System.Drawing.Size(57, 23)
        Me.CaptionLabel10.TabIndex = 26
        Me.CaptionLabel10.Text = StringTable.GetString(-1176785819)
        '
        'SectionGroup8
        '
        Me.SectionGroup8.BackColor = System.Drawing.Color.White
        Me.SectionGroup8.Controls.Add(Me.OptionCheckBox31)
        Me.SectionGroup8.Controls.Add(Me.OptionCheckBox32)
        Me.SectionGroup8.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SectionGroup8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SectionGroup8.Location = New System.Drawing.Point(852, 491)
        Me.SectionGroup8.Name = "GroupBox14"
        Me.SectionGroup8.Padding = New System.Windows.Forms.Padding(0)
        Me.SectionGroup8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SectionGroup8.Size = New System.Drawing.Size(330, 60)
        Me.SectionGroup8.TabIndex = 137
        Me.SectionGroup8.TabStop = False
        Me.SectionGroup8.Text = "SMS ALARM"
        '
        'OptionCheckBox31
        '
        Me.OptionCheckBox31.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox31.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox31.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCheckBox31.Location = New System.Drawing.Point(142, 23)
        Me.OptionCheckBox31.Name = "Label30"
        Me.OptionCheckBox31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox31.Size = New System.Drawing.Size(181, 20)
        Me.OptionCheckBox31.TabIndex = 95
        Me.OptionCheckBox31.Text = "Pengirim SMS"
        Me.OptionCheckBox31.UseVisualStyleBackColor = False
        '
        'OptionCheckBox32
        '
        Me.OptionCheckBox32.BackColor = System.Drawing.Color.White
        Me.OptionCheckBox32.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCheckBox32.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheckBox32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCheckBox32.Location = New System.Drawing.Point(16, 23)
        Me.OptionCheckBox32.Name = "Txt_pengirim_ic_text"
        Me.OptionCheckBox32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCheckBox32.Size = New System.Drawing.Size(120, 20)
        Me.OptionCheckBox32.TabIndex = 94
        Me.OptionCheckBox32.Text = "Pengirim SMS"
        Me.OptionCheckBox32.UseVisualStyleBackColor = False
        '
        'SectionGroup9
        '
        Me.SectionGroup9.BackColor = System.Drawing.Color.White
        Me.SectionGroup9.Controls.Add(Me.CaptionLabel11)
        Me.SectionGroup9.Controls.Add(Me.InputTextBox6)
        Me.SectionGroup9.Controls.Add(Me.CaptionLabel12)
        Me.SectionGroup9.Controls.Add(Me.SelectionComboBox6)
        Me.SectionGroup9.Controls.Add(Me.CaptionLabel13)
        Me.SectionGroup9.Controls.Add(Me.InputTextBox7)
        Me.SectionGroup9.Controls.Add(Me.CaptionLabel14)
        Me.SectionGroup9.Controls.Add(Me.CaptionLabel15)
        Me.SectionGroup9.Controls.Add(Me.SelectionComboBox7)
        Me.SectionGroup9.Controls.Add(Me.SelectionComboBox8)
        Me.SectionGroup9.Controls.Add(Me.InputTextBox8)
        Me.SectionGroup9.Controls.Add(Me.EighthButton)
        Me.SectionGroup9.Controls.Add(Me.NinthButton)
        Me.SectionGroup9.Controls.Add(Me.SelectionComboBox9)
        Me.SectionGroup9.Controls.Add(Me.SelectionComboBox10)
        Me.SectionGroup9.Controls.Add(Me.SelectionComboBox11)
        Me.SectionGroup9.Controls.Add(Me.TenthButton)
        Me.SectionGroup9.Controls.Add(Me.CaptionLabel16)
        Me.SectionGroup9.Controls.Add(Me.CaptionLabel17)
        Me.SectionGroup9.Controls.Add(Me.CaptionLabel18)
        Me.SectionGroup9.Controls.Add(Me.CaptionLabel19)
        Me.SectionGroup9.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SectionGroup9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SectionGroup9.Location = New System.Drawing.Point(40, 175)
        Me.SectionGroup9.Name = "GroupBox16"
        Me.SectionGroup9.Padding = New System.Windows.Forms.Padding(0)
        Me.SectionGroup9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SectionGroup9.Size = New System.Drawing.Size(400, 338)
        Me.SectionGroup9.TabIndex = 129
        Me.SectionGroup9.TabStop = False
        Me.SectionGroup9.Text = "LOKASI DAN OUTPUT MONITORING"
        '
        'CaptionLabel11
        '
        Me.CaptionLabel11.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel11.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel11.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel11.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel11.Location = New System.Drawing.Point(16, 97)
        Me.CaptionLabel11.Name = "Label5"
        Me.CaptionLabel11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel11.Size = New System.Drawing.Size(104, 20)
        Me.CaptionLabel11.TabIndex = 142
        Me.CaptionLabel11.Text = "Nama Lokasi"
        '
        'InputTextBox6
        '
        Me.InputTextBox6.AcceptsReturn = True
        Me.InputTextBox6.BackColor = System.Drawing.SystemColors.Window
        Me.InputTextBox6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InputTextBox6.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputTextBox6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InputTextBox6.Location = New System.Drawing.Point(130, 95)
        Me.InputTextBox6.MaxLength = 0
        Me.InputTextBox6.Name = "Txt_0"
        Me.InputTextBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputTextBox6.Size = New System.Drawing.Size(225, 23)
        Me.InputTextBox6.TabIndex = 141
        '
        'CaptionLabel12
        '
        Me.CaptionLabel12.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel12.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel12.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel12.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel12.Location = New System.Drawing.Point(16, 168)
        Me.CaptionLabel12.Name = "Txt_1"
        Me.CaptionLabel12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel12.Size = New System.Drawing.Size(104, 20)
        Me.CaptionLabel12.TabIndex = 20
        Me.CaptionLabel12.Text = "Jenis Input"
        '
        'SelectionComboBox6
        '
        Me.SelectionComboBox6.BackColor = System.Drawing.SystemColors.Window
        Me.SelectionComboBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelectionComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectionComboBox6.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionComboBox6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SelectionComboBox6.Location = New System.Drawing.Point(130, 164)
        Me.SelectionComboBox6.Name = "Txt_2"
        Me.SelectionComboBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelectionComboBox6.Size = New System.Drawing.Size(137, 23)
        Me.SelectionComboBox6.TabIndex = 19
        '
        'CaptionLabel13
        '
        Me.CaptionLabel13.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel13.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel13.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel13.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel13.Location = New System.Drawing.Point(16, 234)
        Me.CaptionLabel13.Name = "Txt_3"
        Me.CaptionLabel13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel13.Size = New System.Drawing.Size(57, 20)
        Me.CaptionLabel13.TabIndex = 18
        Me.CaptionLabel13.Text = "Default"
        '
        'InputTextBox7
        '
        Me.InputTextBox7.AcceptsReturn = True
        Me.InputTextBox7.BackColor = System.Drawing.SystemColors.Window
        Me.InputTextBox7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InputTextBox7.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputTextBox7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InputTextBox7.Location = New System.Drawing.Point(130, 230)
        Me.InputTextBox7.MaxLength = 0
        Me.InputTextBox7.Name = "Txt_4"
        Me.InputTextBox7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.InputTextBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputTextBox7.Size = New System.Drawing.Size(225, 23)
        Me.InputTextBox7.TabIndex = 17
        '
        'CaptionLabel14
        '
        Me.CaptionLabel14.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel14.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel14.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel14.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel14.Location = New System.Drawing.Point(16, 202)
        Me.CaptionLabel14.Name = "Txt_7"
        Me.CaptionLabel14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel14.Size = New System.Drawing.Size(57, 20)
        Me.CaptionLabel14.TabIndex = 16
        Me.CaptionLabel14.Text = "Min Temp"
        '
        'CaptionLabel15
        '
        Me.CaptionLabel15.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel15.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel15.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel15.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel15.Location = New System.Drawing.Point(16, 134)
        Me.CaptionLabel15.Name = "Txt_6"
        Me.CaptionLabel15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel15.Size = New System.Drawing.Size(57, 20)
        Me.CaptionLabel15.TabIndex = 15
        Me.CaptionLabel15.Text = StringTable.GetString(-1176784715)
        '
        'SelectionComboBox7
        '
        Me.SelectionComboBox7.BackColor = System.Drawing.SystemColors.Window
        Me.SelectionComboBox7.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelectionComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectionComboBox7.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionComboBox7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SelectionComboBox7.Location = New System.Drawing.Point(130, 131)
        Me.SelectionComboBox7.Name = "Txt_5"
        Me.SelectionComboBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelectionComboBox7.Size = New System.Drawing.Size(137, 23)
        Me.SelectionComboBox7.TabIndex = 14
        '
        'SelectionComboBox8
        '
        Me.SelectionComboBox8.BackColor = System.Drawing.SystemColors.Window
        Me.SelectionComboBox8.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelectionComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectionComboBox8.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionComboBox8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SelectionComboBox8.Location = New System.Drawing.Point(130, 197)
        Me.SelectionComboBox8.Name = "Label8"
        Me.SelectionComboBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelectionComboBox8.Size = New System.Drawing.Size(137, 23)
        Me.SelectionComboBox8.TabIndex = 13
        '
        'InputTextBox8
        '
        Me.InputTextBox8.AcceptsReturn = True
        Me.InputTextBox8.BackColor = System.Drawing.SystemColors.Window
        Me.InputTextBox8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InputTextBox8.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputTextBox8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InputTextBox8.Location = New System.Drawing.Point(130, 263)
        Me.InputTextBox8.MaxLength = 0
        Me.InputTextBox8.Name = "Label10"
        Me.InputTextBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputTextBox8.Size = New System.Drawing.Size(225, 23)
        Me.InputTextBox8.TabIndex = 7
        '
        'EighthButton
        '
        Me.EighthButton.BackColor = System.Drawing.Color.White
        Me.EighthButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.EighthButton.FlatAppearance.BorderSize = 0
        Me.EighthButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EighthButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EighthButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.EighthButton.Location = New System.Drawing.Point(305, 62)
        Me.EighthButton.Name = StringTable.GetString(-1176784741)
        Me.EighthButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EighthButton.Size = New System.Drawing.Size(80, 29)
        Me.EighthButton.TabIndex = 6
        Me.EighthButton.Text = "EDIT"
        Me.EighthButton.UseVisualStyleBackColor = False
        '
        'NinthButton
        '
        Me.NinthButton.BackColor = System.Drawing.Color.White
        Me.NinthButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.NinthButton.FlatAppearance.BorderSize = 0
        Me.NinthButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NinthButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NinthButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.NinthButton.Location = New System.Drawing.Point(305, 296)
        Me.NinthButton.Name = StringTable.GetString(-1176784788)
        Me.NinthButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NinthButton.Size = New System.Drawing.Size(80, 29)
        Me.NinthButton.TabIndex = 5
        Me.NinthButton.Text = "EDIT"
        Me.NinthButton.UseVisualStyleBackColor = False
        '
        'SelectionComboBox9
        '
        Me.SelectionComboBox9.BackColor = System.Drawing.SystemColors.Window
        Me.SelectionComboBox9.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelectionComboBox9.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionComboBox9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SelectionComboBox9.Location = New System.Drawing.Point(115, 29)
        Me.SelectionComboBox9.Name = "Cmd_RestOutputAll"
        Me.SelectionComboBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelectionComboBox9.Size = New System.Drawing.Size(175, 23)
        Me.SelectionComboBox9.TabIndex = 4
        '
        'SelectionComboBox10
        '
        Me.SelectionComboBox10.BackColor = System.Drawing.SystemColors.Window
        Me.SelectionComboBox10.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelectionComboBox10.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionComboBox10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SelectionComboBox10.Location = New System.Drawing.Point(115, 62)
        Me.SelectionComboBox10.Name = "Cmd_RestTrigerAlarm"
        Me.SelectionComboBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelectionComboBox10.Size = New System.Drawing.Size(175, 23)
        Me.SelectionComboBox10.TabIndex = 3
        '
        'SelectionComboBox11
        '
        Me.SelectionComboBox11.BackColor = System.Drawing.SystemColors.Window
        Me.SelectionComboBox11.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelectionComboBox11.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionComboBox11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SelectionComboBox11.Location = New System.Drawing.Point(115, 296)
        Me.SelectionComboBox11.Name = "Label16"
        Me.SelectionComboBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelectionComboBox11.Size = New System.Drawing.Size(175, 23)
        Me.SelectionComboBox11.TabIndex = 2
        '
        'TenthButton
        '
        Me.TenthButton.BackColor = System.Drawing.Color.White
        Me.TenthButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.TenthButton.FlatAppearance.BorderSize = 0
        Me.TenthButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TenthButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TenthButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.TenthButton.Location = New System.Drawing.Point(305, 29)
        Me.TenthButton.Name = "Cmd_Chooseexe"
        Me.TenthButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TenthButton.Size = New System.Drawing.Size(80, 29)
        Me.TenthButton.TabIndex = 1
        Me.TenthButton.Text = "EDIT"
        Me.TenthButton.UseVisualStyleBackColor = False
        '
        'CaptionLabel16
        '
        Me.CaptionLabel16.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel16.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel16.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel16.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel16.Location = New System.Drawing.Point(16, 268)
        Me.CaptionLabel16.Name = "Label9"
        Me.CaptionLabel16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel16.Size = New System.Drawing.Size(57, 20)
        Me.CaptionLabel16.TabIndex = 11
        Me.CaptionLabel16.Text = "Password"
        '
        'CaptionLabel17
        '
        Me.CaptionLabel17.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel17.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel17.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel17.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel17.Location = New System.Drawing.Point(16, 301)
        Me.CaptionLabel17.Name = "Label11"
        Me.CaptionLabel17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel17.Size = New System.Drawing.Size(57, 20)
        Me.CaptionLabel17.TabIndex = 10
        Me.CaptionLabel17.Text = "UserName"
        '
        'CaptionLabel18
        '
        Me.CaptionLabel18.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel18.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel18.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel18.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel18.Location = New System.Drawing.Point(16, 65)
        Me.CaptionLabel18.Name = "Label12"
        Me.CaptionLabel18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel18.Size = New System.Drawing.Size(84, 20)
        Me.CaptionLabel18.TabIndex = 9
        Me.CaptionLabel18.Text = "NAMA KOMUNIKASI"
        '
        'CaptionLabel19
        '
        Me.CaptionLabel19.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel19.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel19.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel19.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel19.Location = New System.Drawing.Point(16, 30)
        Me.CaptionLabel19.Name = "Label15"
        Me.CaptionLabel19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel19.Size = New System.Drawing.Size(102, 20)
        Me.CaptionLabel19.TabIndex = 8
        Me.CaptionLabel19.Text = "Choose File"
        '
        'DatabaseOptionsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1234, 661)
        Me.Controls.Add(Me.SectionGroup9)
        Me.Controls.Add(Me.SectionGroup8)
        Me.Controls.Add(Me.SectionGroup6)
        Me.Controls.Add(Me.SectionGroup7)
        Me.Controls.Add(Me.SectionGroup1)
        Me.Controls.Add(Me.SectionGroup2)
        Me.Controls.Add(Me.SectionGroup3)
        Me.Controls.Add(Me.SectionGroup4)
        Me.Controls.Add(Me.SectionGroup5)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.ConnectionGroup)
        Me.Controls.Add(Me.AuthGroup)
        Me.Controls.Add(Me.HiddenTextBox)
        Me.Controls.Add(Me.HiddenLabel)
        Me.Controls.Add(Me.DatabaseLabel)
        Me.Controls.Add(Me.TimeoutLabel)
        Me.Controls.Add(Me.ServerLabel)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximizeBox = False
        Me.Name = "su"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.ConnectionGroup.ResumeLayout(False)
        Me.ConnectionGroup.PerformLayout()
        Me.AuthGroup.ResumeLayout(False)
        Me.MainPanel.ResumeLayout(False)
        Me.SectionGroup1.ResumeLayout(False)
        Me.SectionGroup2.ResumeLayout(False)
        Me.SectionGroup3.ResumeLayout(False)
        Me.SectionGroup4.ResumeLayout(False)
        Me.SectionGroup5.ResumeLayout(False)
        Me.SectionGroup6.ResumeLayout(False)
        Me.SectionGroup6.PerformLayout()
        Me.SectionGroup7.ResumeLayout(False)
        Me.SectionGroup8.ResumeLayout(False)
        Me.SectionGroup9.ResumeLayout(False)
        Me.SectionGroup9.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
