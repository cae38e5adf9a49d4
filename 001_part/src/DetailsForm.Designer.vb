<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial NotInheritable Class DetailsForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DetailsForm))
        Me.HintToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.HiddenCodeBox = New System.Windows.Forms.TextBox
        Me.ContactGroup = New System.Windows.Forms.GroupBox
        Me.HintLabel = New System.Windows.Forms.Label
        Me.FirstNameBox = New System.Windows.Forms.TextBox
        Me.LastNameBox = New System.Windows.Forms.TextBox
        Me.AddressBox = New System.Windows.Forms.TextBox
        Me.PhoneBox = New System.Windows.Forms.TextBox
        Me.EmailBox = New System.Windows.Forms.TextBox
        Me.CompanyBox = New System.Windows.Forms.TextBox
        Me.PostcodeBox = New System.Windows.Forms.TextBox
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.FirstNameLabel = New System.Windows.Forms.Label
        Me.LastNameLabel = New System.Windows.Forms.Label
        Me.AddressLabel = New System.Windows.Forms.Label
        Me.LogoBox = New System.Windows.Forms.PictureBox
        Me.PostcodeLabel = New System.Windows.Forms.Label
        Me.EmailLabel = New System.Windows.Forms.Label
        Me.CompanyLabel = New System.Windows.Forms.Label
        Me.FooterPanel = New System.Windows.Forms.Panel
        Me.CancelButton = New System.Windows.Forms.Button
        Me.FooterLogoBox = New System.Windows.Forms.PictureBox
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.CustomerGroup = New System.Windows.Forms.GroupBox
        Me.ContinueButton = New System.Windows.Forms.Button
        Me.OptionLabel = New System.Windows.Forms.Label
        Me.OptionIconBox = New System.Windows.Forms.PictureBox
        Me.OptionsGroup = New System.Windows.Forms.GroupBox
        Me.ManualEntryButton = New System.Windows.Forms.Button
        Me.ImportLabel = New System.Windows.Forms.Label
        Me.ManualIconBox = New System.Windows.Forms.PictureBox
        Me.ImportGroup = New System.Windows.Forms.GroupBox
        Me.ImportButton = New System.Windows.Forms.Button
        Me.ScanLabel = New System.Windows.Forms.Label
        Me.ScanIconBox = New System.Windows.Forms.PictureBox
        Me.HiddenRefBox = New System.Windows.Forms.TextBox
        Me.HiddenAmountBox = New System.Windows.Forms.TextBox
        Me.HiddenTotalLabel = New System.Windows.Forms.Label
        Me.HiddenNoteLabel = New System.Windows.Forms.Label
        Me.ContactGroup.SuspendLayout()
        CType(Me.LogoBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FooterPanel.SuspendLayout()
        CType(Me.FooterLogoBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomerGroup.SuspendLayout()
        CType(Me.OptionIconBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsGroup.SuspendLayout()
        CType(Me.ManualIconBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ImportGroup.SuspendLayout()
        CType(Me.ScanIconBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HiddenCodeBox
        '
        Me.HiddenCodeBox.AcceptsReturn = True
        Me.HiddenCodeBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HiddenCodeBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HiddenCodeBox.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HiddenCodeBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HiddenCodeBox.Location = New System.Drawing.Point(729, 33)
        Me.HiddenCodeBox.MaxLength = 0
        Me.HiddenCodeBox.Name = "txtID"
        Me.HiddenCodeBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HiddenCodeBox.Size = New System.Drawing.Size(57, 20)
        Me.HiddenCodeBox.TabIndex = 25
        Me.HiddenCodeBox.Text = "txtID"
        Me.HiddenCodeBox.Visible = False
        '
        'ContactGroup
        '
        Me.ContactGroup.BackColor = System.Drawing.Color.White
        Me.ContactGroup.Controls.Add(Me.HintLabel)
        Me.ContactGroup.Controls.Add(Me.FirstNameBox)
        Me.ContactGroup.Controls.Add(Me.LastNameBox)
        Me.ContactGroup.Controls.Add(Me.AddressBox)
        Me.ContactGroup.Controls.Add(Me.PhoneBox)
        Me.ContactGroup.Controls.Add(Me.EmailBox)
        Me.ContactGroup.Controls.Add(Me.CompanyBox)
        Me.ContactGroup.Controls.Add(Me.PostcodeBox)
        Me.ContactGroup.Controls.Add(Me.StatusLabel)
        Me.ContactGroup.Controls.Add(Me.FirstNameLabel)
        Me.ContactGroup.Controls.Add(Me.LastNameLabel)
        Me.ContactGroup.Controls.Add(Me.AddressLabel)
        Me.ContactGroup.Controls.Add(Me.LogoBox)
        Me.ContactGroup.Controls.Add(Me.PostcodeLabel)
        Me.ContactGroup.Controls.Add(Me.EmailLabel)
        Me.ContactGroup.Controls.Add(Me.CompanyLabel)
        Me.ContactGroup.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ContactGroup.Location = New System.Drawing.Point(380, 84)
        Me.ContactGroup.Name = "GroupBox20"
        Me.ContactGroup.Padding = New System.Windows.Forms.Padding(0)
        Me.ContactGroup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ContactGroup.Size = New System.Drawing.Size(626, 233)
        Me.ContactGroup.TabIndex = 5
        Me.ContactGroup.TabStop = False
        '
        'HintLabel
        '
        Me.HintLabel.AutoSize = True
        Me.HintLabel.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HintLabel.ForeColor = System.Drawing.Color.Gray
        Me.HintLabel.Location = New System.Drawing.Point(78, 51)
        Me.HintLabel.Name = "Label77"
        Me.HintLabel.Size = New System.Drawing.Size(200, 22)
        Me.HintLabel.TabIndex = 137
        Me.HintLabel.Text = "ANALISA STATISTIK"
        '
        'FirstNameBox
        '
        Me.FirstNameBox.AcceptsReturn = True
        Me.FirstNameBox.BackColor = System.Drawing.Color.White
        Me.FirstNameBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirstNameBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FirstNameBox.Enabled = False
        Me.FirstNameBox.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstNameBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FirstNameBox.Location = New System.Drawing.Point(104, 101)
        Me.FirstNameBox.MaxLength = 0
        Me.FirstNameBox.Name = "TextBox10"
        Me.FirstNameBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FirstNameBox.Size = New System.Drawing.Size(161, 23)
        Me.FirstNameBox.TabIndex = 19
        Me.FirstNameBox.Text = "TextBox10"
        '
        'LastNameBox
        '
        Me.LastNameBox.AcceptsReturn = True
        Me.LastNameBox.BackColor = System.Drawing.Color.White
        Me.LastNameBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LastNameBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LastNameBox.Enabled = False
        Me.LastNameBox.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastNameBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LastNameBox.Location = New System.Drawing.Point(104, 133)
        Me.LastNameBox.MaxLength = 0
        Me.LastNameBox.Name = "TextBox11"
        Me.LastNameBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LastNameBox.Size = New System.Drawing.Size(161, 23)
        Me.LastNameBox.TabIndex = 18
        Me.LastNameBox.Text = "TextBox11"
        '
        'AddressBox
        '
        Me.AddressBox.AcceptsReturn = True
        Me.AddressBox.BackColor = System.Drawing.Color.White
        Me.AddressBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddressBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AddressBox.Enabled = False
        Me.AddressBox.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AddressBox.Location = New System.Drawing.Point(355, 187)
        Me.AddressBox.MaxLength = 0
        Me.AddressBox.Name = "TextBox12"
        Me.AddressBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddressBox.Size = New System.Drawing.Size(231, 23)
        Me.AddressBox.TabIndex = 17
        Me.AddressBox.Text = "TextBox12"
        '
        'PhoneBox
        '
        Me.PhoneBox.AcceptsReturn = True
        Me.PhoneBox.BackColor = System.Drawing.Color.White
        Me.PhoneBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhoneBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PhoneBox.Enabled = False
        Me.PhoneBox.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PhoneBox.Location = New System.Drawing.Point(355, 91)
        Me.PhoneBox.MaxLength = 0
        Me.PhoneBox.Name = "TextBox13"
        Me.PhoneBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PhoneBox.Size = New System.Drawing.Size(231, 23)
        Me.PhoneBox.TabIndex = 16
        Me.PhoneBox.Text = "TextBox13"
        '
        'EmailBox
        '
        Me.EmailBox.AcceptsReturn = True
        Me.EmailBox.BackColor = System.Drawing.Color.White
        Me.EmailBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmailBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EmailBox.Enabled = False
        Me.EmailBox.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EmailBox.Location = New System.Drawing.Point(355, 155)
        Me.EmailBox.MaxLength = 0
        Me.EmailBox.Name = "TextBox15"
        Me.EmailBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EmailBox.Size = New System.Drawing.Size(231, 23)
        Me.EmailBox.TabIndex = 15
        Me.EmailBox.Text = "TextBox15"
        '
        'CompanyBox
        '
        Me.CompanyBox.AcceptsReturn = True
        Me.CompanyBox.BackColor = System.Drawing.Color.White
        Me.CompanyBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CompanyBox.Enabled = False
        Me.CompanyBox.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CompanyBox.Location = New System.Drawing.Point(355, 123)
        Me.CompanyBox.MaxLength = 0
        Me.CompanyBox.Name = "TextBox16"
        Me.CompanyBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CompanyBox.Size = New System.Drawing.Size(231, 23)
        Me.CompanyBox.TabIndex = 14
        Me.CompanyBox.Text = "TextBox16"
        '
        'PostcodeBox
        '
        Me.PostcodeBox.AcceptsReturn = True
        Me.PostcodeBox.BackColor = System.Drawing.Color.White
        Me.PostcodeBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PostcodeBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PostcodeBox.Enabled = False
        Me.PostcodeBox.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostcodeBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PostcodeBox.Location = New System.Drawing.Point(186, 165)
        Me.PostcodeBox.MaxLength = 0
        Me.PostcodeBox.Name = "TextBox17"
        Me.PostcodeBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PostcodeBox.Size = New System.Drawing.Size(79, 23)
        Me.PostcodeBox.TabIndex = 10
        Me.PostcodeBox.Text = "TextBox17"
        '
        'StatusLabel
        '
        Me.StatusLabel.BackColor = System.Drawing.Color.White
        Me.StatusLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.StatusLabel.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatusLabel.Location = New System.Drawing.Point(283, 195)
        Me.StatusLabel.Name = "Label149"
        Me.StatusLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel.Size = New System.Drawing.Size(73, 25)
        Me.StatusLabel.TabIndex = 24
        Me.StatusLabel.Text = "Label149"
        '
        'FirstNameLabel
        '
        Me.FirstNameLabel.BackColor = System.Drawing.Color.White
        Me.FirstNameLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.FirstNameLabel.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstNameLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FirstNameLabel.Location = New System.Drawing.Point(283, 163)
        Me.FirstNameLabel.Name = "Label150"
        Me.FirstNameLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FirstNameLabel.Size = New System.Drawing.Size(49, 25)
        Me.FirstNameLabel.TabIndex = 23
        Me.FirstNameLabel.Text = "Label150"
        '
        'LastNameLabel
        '
        Me.LastNameLabel.BackColor = System.Drawing.Color.White
        Me.LastNameLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LastNameLabel.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastNameLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LastNameLabel.Location = New System.Drawing.Point(32, 141)
        Me.LastNameLabel.Name = "Label151"
        Me.LastNameLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LastNameLabel.Size = New System.Drawing.Size(49, 25)
        Me.LastNameLabel.TabIndex = 21
        Me.LastNameLabel.Text = "Label151"
        '
        'AddressLabel
        '
        Me.AddressLabel.BackColor = System.Drawing.Color.White
        Me.AddressLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.AddressLabel.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AddressLabel.Location = New System.Drawing.Point(32, 109)
        Me.AddressLabel.Name = "Label152"
        Me.AddressLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddressLabel.Size = New System.Drawing.Size(49, 25)
        Me.AddressLabel.TabIndex = 20
        Me.AddressLabel.Text = "Label152"
        '
        'LogoBox
        '
        Me.LogoBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.LogoBox.Image = Resources2.GetBitmap74()
        Me.LogoBox.Location = New System.Drawing.Point(24, 24)
        Me.LogoBox.Name = "PictureBox23"
        Me.LogoBox.Size = New System.Drawing.Size(48, 48)
        Me.LogoBox.TabIndex = 25
        Me.LogoBox.TabStop = False
        '
        'PostcodeLabel
        '
        Me.PostcodeLabel.BackColor = System.Drawing.Color.White
        Me.PostcodeLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PostcodeLabel.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostcodeLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PostcodeLabel.Location = New System.Drawing.Point(32, 168)
        Me.PostcodeLabel.Name = "Label153"
        Me.PostcodeLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PostcodeLabel.Size = New System.Drawing.Size(113, 25)
        Me.PostcodeLabel.TabIndex = 13
        Me.PostcodeLabel.Text = "Label153"
        '
        'EmailLabel
        '
        Me.EmailLabel.BackColor = System.Drawing.Color.White
        Me.EmailLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.EmailLabel.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EmailLabel.Location = New System.Drawing.Point(283, 99)
        Me.EmailLabel.Name = "Label154"
        Me.EmailLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EmailLabel.Size = New System.Drawing.Size(65, 25)
        Me.EmailLabel.TabIndex = 12
        Me.EmailLabel.Text = "Label154"
        '
        'CompanyLabel
        '
        Me.CompanyLabel.BackColor = System.Drawing.Color.White
        Me.CompanyLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CompanyLabel.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CompanyLabel.Location = New System.Drawing.Point(283, 131)
        Me.CompanyLabel.Name = "Label155"
        Me.CompanyLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CompanyLabel.Size = New System.Drawing.Size(49, 25)
        Me.CompanyLabel.TabIndex = 11
        Me.CompanyLabel.Text = "Label155"
        '
        'FooterPanel
        '
        Me.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.FooterPanel.Controls.Add(Me.CancelButton)
        Me.FooterPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FooterPanel.Location = New System.Drawing.Point(0, 340)
        Me.FooterPanel.Name = "GroupBox27"
        Me.FooterPanel.Size = New System.Drawing.Size(1050, 60)
        Me.FooterPanel.TabIndex = 36
        '
        'CancelButton
        '
        Me.CancelButton.FlatAppearance.BorderSize = 0
        Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CancelButton.Font = New System.Drawing.Font("Arial Rounded MT Bold", 11.25!)
        Me.CancelButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.CancelButton.Image = Resources2.GetBitmap39()
        Me.CancelButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CancelButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CancelButton.Location = New System.Drawing.Point(10, 10)
        Me.CancelButton.Name = "Button6"
        Me.CancelButton.Size = New System.Drawing.Size(150, 40)
        Me.CancelButton.TabIndex = 124
        Me.CancelButton.Text = "KEMBALI"
        Me.CancelButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'FooterLogoBox
        '
        Me.FooterLogoBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.FooterLogoBox.Image = Resources2.GetBitmap26()
        Me.FooterLogoBox.Location = New System.Drawing.Point(40, 30)
        Me.FooterLogoBox.Name = "PictureBox17"
        Me.FooterLogoBox.Size = New System.Drawing.Size(48, 48)
        Me.FooterLogoBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FooterLogoBox.TabIndex = 128
        Me.FooterLogoBox.TabStop = False
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Gray
        Me.TitleLabel.Location = New System.Drawing.Point(94, 56)
        Me.TitleLabel.Name = "TextBox14"
        Me.TitleLabel.Size = New System.Drawing.Size(134, 22)
        Me.TitleLabel.TabIndex = 127
        Me.TitleLabel.Text = "PENGATURAN"
        '
        'CustomerGroup
        '
        Me.CustomerGroup.BackColor = System.Drawing.Color.White
        Me.CustomerGroup.Controls.Add(Me.ContinueButton)
        Me.CustomerGroup.Controls.Add(Me.OptionLabel)
        Me.CustomerGroup.Controls.Add(Me.OptionIconBox)
        Me.CustomerGroup.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CustomerGroup.Location = New System.Drawing.Point(40, 242)
        Me.CustomerGroup.Name = "GroupBox30"
        Me.CustomerGroup.Padding = New System.Windows.Forms.Padding(0)
        Me.CustomerGroup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CustomerGroup.Size = New System.Drawing.Size(334, 73)
        Me.CustomerGroup.TabIndex = 131
        Me.CustomerGroup.TabStop = False
        '
        'ContinueButton
        '
        Me.ContinueButton.BackColor = System.Drawing.Color.White
        Me.ContinueButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.ContinueButton.FlatAppearance.BorderSize = 0
        Me.ContinueButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ContinueButton.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContinueButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ContinueButton.Location = New System.Drawing.Point(153, 16)
        Me.ContinueButton.Name = "btnnamgr"
        Me.ContinueButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ContinueButton.Size = New System.Drawing.Size(150, 40)
        Me.ContinueButton.TabIndex = 17
        Me.ContinueButton.Text = "SELENGKAPNYA"
        Me.ContinueButton.UseVisualStyleBackColor = False
        '
        'OptionLabel
        '
        Me.OptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.OptionLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionLabel.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionLabel.Location = New System.Drawing.Point(64, 31)
        Me.OptionLabel.Name = "Label161"
        Me.OptionLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionLabel.Size = New System.Drawing.Size(97, 17)
        Me.OptionLabel.TabIndex = 18
        Me.OptionLabel.Text = "NAMA PENGGUNA"
        '
        'OptionIconBox
        '
        Me.OptionIconBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionIconBox.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.OptionIconBox.Location = New System.Drawing.Point(10, 16)
        Me.OptionIconBox.Name = "PictureBox25"
        Me.OptionIconBox.Size = New System.Drawing.Size(48, 48)
        Me.OptionIconBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.OptionIconBox.TabIndex = 19
        Me.OptionIconBox.TabStop = False
        '
        'OptionsGroup
        '
        Me.OptionsGroup.BackColor = System.Drawing.Color.White
        Me.OptionsGroup.Controls.Add(Me.ManualEntryButton)
        Me.OptionsGroup.Controls.Add(Me.ImportLabel)
        Me.OptionsGroup.Controls.Add(Me.ManualIconBox)
        Me.OptionsGroup.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionsGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionsGroup.Location = New System.Drawing.Point(40, 84)
        Me.OptionsGroup.Name = "GroupBox28"
        Me.OptionsGroup.Padding = New System.Windows.Forms.Padding(0)
        Me.OptionsGroup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionsGroup.Size = New System.Drawing.Size(334, 73)
        Me.OptionsGroup.TabIndex = 130
        Me.OptionsGroup.TabStop = False
        '
        'ManualEntryButton
        '
        Me.ManualEntryButton.BackColor = System.Drawing.Color.White
        Me.ManualEntryButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.ManualEntryButton.FlatAppearance.BorderSize = 0
        Me.ManualEntryButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ManualEntryButton.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualEntryButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ManualEntryButton.Location = New System.Drawing.Point(153, 19)
        Me.ManualEntryButton.Name = "btnListKolek"
        Me.ManualEntryButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ManualEntryButton.Size = New System.Drawing.Size(150, 40)
        Me.ManualEntryButton.TabIndex = 14
        Me.ManualEntryButton.Text = "SELENGKAPNYA"
        Me.ManualEntryButton.UseVisualStyleBackColor = False
        '
        'ImportLabel
        '
        Me.ImportLabel.BackColor = System.Drawing.Color.Transparent
        Me.ImportLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImportLabel.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ImportLabel.Location = New System.Drawing.Point(72, 32)
        Me.ImportLabel.Name = "Label179"
        Me.ImportLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ImportLabel.Size = New System.Drawing.Size(65, 17)
        Me.ImportLabel.TabIndex = 15
        Me.ImportLabel.Text = "PENGATURAN"
        '
        'ManualIconBox
        '
        Me.ManualIconBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.ManualIconBox.Image = CType(resources.GetObject("PictureBox36.Image"), System.Drawing.Image)
        Me.ManualIconBox.Location = New System.Drawing.Point(10, 16)
        Me.ManualIconBox.Name = "PictureBox36"
        Me.ManualIconBox.Size = New System.Drawing.Size(48, 48)
        Me.ManualIconBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ManualIconBox.TabIndex = 16
        Me.ManualIconBox.TabStop = False
        '
        'ImportGroup
        '
        Me.ImportGroup.BackColor = System.Drawing.Color.White
        Me.ImportGroup.Controls.Add(Me.ImportButton)
        Me.ImportGroup.Controls.Add(Me.ScanLabel)
        Me.ImportGroup.Controls.Add(Me.ScanIconBox)
        Me.ImportGroup.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ImportGroup.Location = New System.Drawing.Point(40, 163)
        Me.ImportGroup.Name = "GroupBox31"
        Me.ImportGroup.Padding = New System.Windows.Forms.Padding(0)
        Me.ImportGroup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ImportGroup.Size = New System.Drawing.Size(334, 73)
        Me.ImportGroup.TabIndex = 129
        Me.ImportGroup.TabStop = False
        '
        'ImportButton
        '
        Me.ImportButton.BackColor = System.Drawing.Color.White
        Me.ImportButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImportButton.FlatAppearance.BorderSize = 0
        Me.ImportButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImportButton.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ImportButton.Location = New System.Drawing.Point(153, 24)
        Me.ImportButton.Name = "Button11"
        Me.ImportButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ImportButton.Size = New System.Drawing.Size(150, 40)
        Me.ImportButton.TabIndex = 11
        Me.ImportButton.Text = "SELENGKAPNYA"
        Me.ImportButton.UseVisualStyleBackColor = False
        '
        'ScanLabel
        '
        Me.ScanLabel.BackColor = System.Drawing.Color.Transparent
        Me.ScanLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ScanLabel.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScanLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ScanLabel.Location = New System.Drawing.Point(64, 32)
        Me.ScanLabel.Name = "Label159"
        Me.ScanLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ScanLabel.Size = New System.Drawing.Size(97, 17)
        Me.ScanLabel.TabIndex = 12
        Me.ScanLabel.Text = "KONEKSI DB"
        '
        'ScanIconBox
        '
        Me.ScanIconBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.ScanIconBox.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        Me.ScanIconBox.Location = New System.Drawing.Point(10, 16)
        Me.ScanIconBox.Name = "PictureBox26"
        Me.ScanIconBox.Size = New System.Drawing.Size(48, 48)
        Me.ScanIconBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ScanIconBox.TabIndex = 13
        Me.ScanIconBox.TabStop = False
        '
        'HiddenRefBox
        '
        Me.HiddenRefBox.AcceptsReturn = True
        Me.HiddenRefBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HiddenRefBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HiddenRefBox.Enabled = False
        Me.HiddenRefBox.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HiddenRefBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HiddenRefBox.Location = New System.Drawing.Point(644, 32)
        Me.HiddenRefBox.MaxLength = 0
        Me.HiddenRefBox.Name = "TextBox3"
        Me.HiddenRefBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HiddenRefBox.Size = New System.Drawing.Size(79, 23)
        Me.HiddenRefBox.TabIndex = 133
        Me.HiddenRefBox.Text = "TextBox3"
        Me.HiddenRefBox.Visible = False
        '
        'HiddenAmountBox
        '
        Me.HiddenAmountBox.AcceptsReturn = True
        Me.HiddenAmountBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HiddenAmountBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HiddenAmountBox.Enabled = False
        Me.HiddenAmountBox.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HiddenAmountBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HiddenAmountBox.Location = New System.Drawing.Point(472, 32)
        Me.HiddenAmountBox.MaxLength = 0
        Me.HiddenAmountBox.Name = "TextBox7"
        Me.HiddenAmountBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HiddenAmountBox.Size = New System.Drawing.Size(79, 23)
        Me.HiddenAmountBox.TabIndex = 132
        Me.HiddenAmountBox.Text = "TextBox7"
        Me.HiddenAmountBox.Visible = False
        '
        'HiddenTotalLabel
        '
        Me.HiddenTotalLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HiddenTotalLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.HiddenTotalLabel.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HiddenTotalLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HiddenTotalLabel.Location = New System.Drawing.Point(557, 30)
        Me.HiddenTotalLabel.Name = "Label89"
        Me.HiddenTotalLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HiddenTotalLabel.Size = New System.Drawing.Size(81, 25)
        Me.HiddenTotalLabel.TabIndex = 135
        Me.HiddenTotalLabel.Text = "Label89"
        Me.HiddenTotalLabel.Visible = False
        '
        'HiddenNoteLabel
        '
        Me.HiddenNoteLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HiddenNoteLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.HiddenNoteLabel.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HiddenNoteLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HiddenNoteLabel.Location = New System.Drawing.Point(377, 30)
        Me.HiddenNoteLabel.Name = "Label90"
        Me.HiddenNoteLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HiddenNoteLabel.Size = New System.Drawing.Size(89, 25)
        Me.HiddenNoteLabel.TabIndex = 134
        Me.HiddenNoteLabel.Text = "Label90"
        Me.HiddenNoteLabel.Visible = False
        '
        'DetailsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1050, 400)
        Me.Controls.Add(Me.HiddenRefBox)
        Me.Controls.Add(Me.HiddenAmountBox)
        Me.Controls.Add(Me.HiddenTotalLabel)
        Me.Controls.Add(Me.HiddenNoteLabel)
        Me.Controls.Add(Me.CustomerGroup)
        Me.Controls.Add(Me.OptionsGroup)
        Me.Controls.Add(Me.ImportGroup)
        Me.Controls.Add(Me.FooterLogoBox)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.FooterPanel)
        Me.Controls.Add(Me.HiddenCodeBox)
        Me.Controls.Add(Me.ContactGroup)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmKonfig"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Konfigurasi Peralatan"
        Me.TopMost = True
        Me.ContactGroup.ResumeLayout(False)
        Me.ContactGroup.PerformLayout()
        CType(Me.LogoBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FooterPanel.ResumeLayout(False)
        CType(Me.FooterLogoBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomerGroup.ResumeLayout(False)
        Me.CustomerGroup.PerformLayout()
        CType(Me.OptionIconBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsGroup.ResumeLayout(False)
        Me.OptionsGroup.PerformLayout()
        CType(Me.ManualIconBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ImportGroup.ResumeLayout(False)
        Me.ImportGroup.PerformLayout()
        CType(Me.ScanIconBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public HintToolTip As System.Windows.Forms.ToolTip
    Public WithEvents HiddenCodeBox As System.Windows.Forms.TextBox
    Public WithEvents FirstNameBox As System.Windows.Forms.TextBox
    Public WithEvents LastNameBox As System.Windows.Forms.TextBox
    Public WithEvents AddressBox As System.Windows.Forms.TextBox
    Public WithEvents PhoneBox As System.Windows.Forms.TextBox
    Public WithEvents EmailBox As System.Windows.Forms.TextBox
    Public WithEvents CompanyBox As System.Windows.Forms.TextBox
    Public WithEvents PostcodeBox As System.Windows.Forms.TextBox
    Public WithEvents StatusLabel As System.Windows.Forms.Label
    Public WithEvents FirstNameLabel As System.Windows.Forms.Label
    Public WithEvents LastNameLabel As System.Windows.Forms.Label
    Public WithEvents AddressLabel As System.Windows.Forms.Label
    Public WithEvents LogoBox As System.Windows.Forms.PictureBox
    Public WithEvents PostcodeLabel As System.Windows.Forms.Label
    Public WithEvents EmailLabel As System.Windows.Forms.Label
    Public WithEvents CompanyLabel As System.Windows.Forms.Label
    Public WithEvents ContactGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FooterPanel As System.Windows.Forms.Panel
    Public WithEvents FooterLogoBox As System.Windows.Forms.PictureBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Public WithEvents CustomerGroup As System.Windows.Forms.GroupBox
    Public WithEvents ContinueButton As System.Windows.Forms.Button
    Public WithEvents OptionLabel As System.Windows.Forms.Label
    Public WithEvents OptionIconBox As System.Windows.Forms.PictureBox
    Public WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Public WithEvents ManualEntryButton As System.Windows.Forms.Button
    Public WithEvents ImportLabel As System.Windows.Forms.Label
    Public WithEvents ManualIconBox As System.Windows.Forms.PictureBox
    Public WithEvents ImportGroup As System.Windows.Forms.GroupBox
    Public WithEvents ImportButton As System.Windows.Forms.Button
    Public WithEvents ScanLabel As System.Windows.Forms.Label
    Public WithEvents ScanIconBox As System.Windows.Forms.PictureBox
    Public WithEvents HiddenRefBox As System.Windows.Forms.TextBox
    Public WithEvents HiddenAmountBox As System.Windows.Forms.TextBox
    Public WithEvents HiddenTotalLabel As System.Windows.Forms.Label
    Public WithEvents HiddenNoteLabel As System.Windows.Forms.Label
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents CancelButton As System.Windows.Forms.Button
End Class
