Partial Class OptionsForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shadows hides Form.CancelButton, so Me.CancelButton and any outside reference reach this
    ''' Button, not the form's Esc-key property. That property can only be set through
    ''' MyBase.CancelButton.
    ''' </summary>
    Public Shadows WithEvents CancelButton As Button
    ''' <summary>
    ''' Except FooterPanel and OkButton, which are Friend, these fields are Public, so code outside
    ''' this assembly can also read and replace them.
    ''' </summary>
    Public WithEvents ApplyButton As Button
    Public WithEvents OptionCheck01 As CheckBox
    Public WithEvents OptionGroup01 As GroupBox
    Public WithEvents OptionCheck02 As CheckBox
    Public WithEvents OptionCheck03 As CheckBox
    Public WithEvents OptionCheck04 As CheckBox
    Public WithEvents OptionCheck05 As CheckBox
    Public WithEvents OptionCheck06 As CheckBox
    Public WithEvents OptionCheck07 As CheckBox
    Public WithEvents OptionCheck08 As CheckBox
    Public WithEvents OptionGroup02 As GroupBox
    Public WithEvents OptionCheck09 As CheckBox
    Public WithEvents OptionCheck10 As CheckBox
    Public WithEvents OptionCheck11 As CheckBox
    Public WithEvents OptionCheck12 As CheckBox
    Public WithEvents OptionCheck13 As CheckBox
    Public WithEvents OptionCheck14 As CheckBox
    Public WithEvents OptionCheck15 As CheckBox
    Public WithEvents OptionCheck16 As CheckBox
    Public WithEvents OptionCheck17 As CheckBox
    Public WithEvents OptionCheck18 As CheckBox
    Public WithEvents OptionCheck19 As CheckBox
    Public WithEvents OptionCheck20 As CheckBox
    Public WithEvents OptionGroup03 As GroupBox
    Public WithEvents OptionCheck21 As CheckBox
    Public WithEvents OptionCheck22 As CheckBox
    Public WithEvents OptionCheck23 As CheckBox
    Public WithEvents OptionGroup04 As GroupBox
    Public WithEvents OptionCheck24 As CheckBox
    Public WithEvents OptionCheck25 As CheckBox
    Public WithEvents OptionCheck26 As CheckBox
    Public WithEvents OptionGroup05 As GroupBox
    Public WithEvents OptionCheck27 As CheckBox
    Public WithEvents OptionCheck28 As CheckBox
    Public WithEvents OptionCheck29 As CheckBox
    Public WithEvents OptionGroup06 As GroupBox
    Public WithEvents ValueBox01 As TextBox
    Public WithEvents ValueBox02 As TextBox
    Public WithEvents ValueBox03 As TextBox
    Public WithEvents ValueBox04 As TextBox
    Public WithEvents ValueBox05 As TextBox
    Public WithEvents ValueLabel01 As Label
    Public WithEvents ValueLabel02 As Label
    Public WithEvents ValueLabel03 As Label
    Public WithEvents ValueLabel04 As Label
    Public WithEvents ValueLabel05 As Label
    Public WithEvents OptionGroup07 As GroupBox
    Public WithEvents ChoiceCombo01 As ComboBox
    Public WithEvents ChoiceCombo02 As ComboBox
    Public WithEvents ChoiceCombo03 As ComboBox
    Public WithEvents ChoiceCombo04 As ComboBox
    Public WithEvents ChoiceCombo05 As ComboBox
    Public WithEvents ActionButton01 As Button
    Public WithEvents ActionButton02 As Button
    Public WithEvents ActionButton03 As Button

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Me.HelpTips = New System.Windows.Forms.ToolTip(Me._components)
        Me.AccountGroup = New System.Windows.Forms.GroupBox
        Me.UserBox = New System.Windows.Forms.TextBox
        Me.UserLabel = New System.Windows.Forms.Label
        Me.PathBox = New System.Windows.Forms.TextBox
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.PathGroup = New System.Windows.Forms.GroupBox
        Me.BrowseButton = New System.Windows.Forms.Button
        Me.HostBox = New System.Windows.Forms.TextBox
        Me.PortBox = New System.Windows.Forms.TextBox
        Me.PathLabel = New System.Windows.Forms.Label
        Me.ServiceGroup = New System.Windows.Forms.GroupBox
        Me.ServiceLabel = New System.Windows.Forms.Label
        Me.ServiceCombo = New System.Windows.Forms.ComboBox
        Me.DriveLabel = New System.Windows.Forms.Label
        Me.DriveCombo = New System.Windows.Forms.ComboBox
        Me.StartCheck = New System.Windows.Forms.CheckBox
        Me.PasswordBox = New System.Windows.Forms.TextBox
        Me.InfoLabelOne = New System.Windows.Forms.Label
        Me.InfoLabelTwo = New System.Windows.Forms.Label
        Me.InfoLabelThree = New System.Windows.Forms.Label
        Me.InfoLabelFour = New System.Windows.Forms.Label
        Me.FooterPanel = New System.Windows.Forms.Panel
        Me.OkButton = New System.Windows.Forms.Button
        Me.CancelButton = New System.Windows.Forms.Button
        Me.ApplyButton = New System.Windows.Forms.Button
        Me.OptionCheck01 = New System.Windows.Forms.CheckBox
        Me.OptionGroup01 = New System.Windows.Forms.GroupBox
        Me.OptionCheck02 = New System.Windows.Forms.CheckBox
        Me.OptionCheck03 = New System.Windows.Forms.CheckBox
        Me.OptionCheck04 = New System.Windows.Forms.CheckBox
        Me.OptionCheck05 = New System.Windows.Forms.CheckBox
        Me.OptionCheck06 = New System.Windows.Forms.CheckBox
        Me.OptionCheck07 = New System.Windows.Forms.CheckBox
        Me.OptionCheck08 = New System.Windows.Forms.CheckBox
        Me.OptionGroup02 = New System.Windows.Forms.GroupBox
        Me.OptionCheck09 = New System.Windows.Forms.CheckBox
        Me.OptionCheck10 = New System.Windows.Forms.CheckBox
        Me.OptionCheck11 = New System.Windows.Forms.CheckBox
        Me.OptionCheck12 = New System.Windows.Forms.CheckBox
        Me.OptionCheck13 = New System.Windows.Forms.CheckBox
        Me.OptionCheck14 = New System.Windows.Forms.CheckBox
        Me.OptionCheck15 = New System.Windows.Forms.CheckBox
        Me.OptionCheck16 = New System.Windows.Forms.CheckBox
        Me.OptionCheck17 = New System.Windows.Forms.CheckBox
        Me.OptionCheck18 = New System.Windows.Forms.CheckBox
        Me.OptionCheck19 = New System.Windows.Forms.CheckBox
        Me.OptionCheck20 = New System.Windows.Forms.CheckBox
        Me.OptionGroup03 = New System.Windows.Forms.GroupBox
        Me.OptionCheck21 = New System.Windows.Forms.CheckBox
        Me.OptionCheck22 = New System.Windows.Forms.CheckBox
        Me.OptionCheck23 = New System.Windows.Forms.CheckBox
        Me.OptionCheck30 = New System.Windows.Forms.CheckBox
        Me.OptionGroup04 = New System.Windows.Forms.GroupBox
        Me.OptionCheck24 = New System.Windows.Forms.CheckBox
        Me.OptionCheck25 = New System.Windows.Forms.CheckBox
        Me.OptionCheck26 = New System.Windows.Forms.CheckBox
        Me.OptionGroup05 = New System.Windows.Forms.GroupBox
        Me.OptionCheck27 = New System.Windows.Forms.CheckBox
        Me.OptionCheck28 = New System.Windows.Forms.CheckBox
        Me.OptionCheck29 = New System.Windows.Forms.CheckBox
        Me.OptionGroup06 = New System.Windows.Forms.GroupBox
        Me.ValueBox01 = New System.Windows.Forms.TextBox
        Me.ValueLabel01 = New System.Windows.Forms.Label
        Me.ValueBox02 = New System.Windows.Forms.TextBox
        Me.ValueLabel02 = New System.Windows.Forms.Label
        Me.ValueBox03 = New System.Windows.Forms.TextBox
        Me.ValueLabel03 = New System.Windows.Forms.Label
        Me.ValueBox04 = New System.Windows.Forms.TextBox
        Me.ValueLabel04 = New System.Windows.Forms.Label
        Me.ValueBox05 = New System.Windows.Forms.TextBox
        Me.ValueLabel05 = New System.Windows.Forms.Label
        Me.OptionGroup07 = New System.Windows.Forms.GroupBox
        Me.ChoiceCombo01 = New System.Windows.Forms.ComboBox
        Me.CaptionLabel01 = New System.Windows.Forms.Label
        Me.ChoiceCombo02 = New System.Windows.Forms.ComboBox
        Me.CaptionLabel02 = New System.Windows.Forms.Label
        Me.ChoiceCombo03 = New System.Windows.Forms.ComboBox
        Me.CaptionLabel03 = New System.Windows.Forms.Label
        Me.ChoiceCombo04 = New System.Windows.Forms.ComboBox
        Me.CaptionLabel04 = New System.Windows.Forms.Label
        Me.ChoiceCombo05 = New System.Windows.Forms.ComboBox
        Me.CaptionLabel05 = New System.Windows.Forms.Label
        Me.ActionButton01 = New System.Windows.Forms.Button
        Me.ActionButton02 = New System.Windows.Forms.Button
        Me.ActionButton03 = New System.Windows.Forms.Button
        Me.ActionButton04 = New System.Windows.Forms.Button
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog
        Me.AccountGroup.SuspendLayout()
        Me.PathGroup.SuspendLayout()
        Me.ServiceGroup.SuspendLayout()
        Me.FooterPanel.SuspendLayout()
        Me.OptionGroup01.SuspendLayout()
        Me.OptionGroup02.SuspendLayout()
        Me.OptionGroup03.SuspendLayout()
        Me.OptionGroup04.SuspendLayout()
        Me.OptionGroup05.SuspendLayout()
        Me.OptionGroup06.SuspendLayout()
        Me.OptionGroup07.SuspendLayout()
        Me.SuspendLayout()
        '
        'AccountGroup
        '
        Me.AccountGroup.Controls.Add(Me.UserBox)
        Me.AccountGroup.Controls.Add(Me.UserLabel)
        Me.AccountGroup.Controls.Add(Me.PathBox)
        Me.AccountGroup.Controls.Add(Me.PasswordLabel)
        Me.AccountGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountGroup.Location = New System.Drawing.Point(40, 40)
        Me.AccountGroup.Name = "AccountGroup"
        Me.AccountGroup.Size = New System.Drawing.Size(400, 130)
        Me.AccountGroup.TabIndex = 128
        Me.AccountGroup.Text = StringTable.GetString(-1176781832)
        '
        'UserBox
        '
        Me.UserBox.Location = New System.Drawing.Point(80, 24)
        Me.UserBox.Name = "UserBox"
        Me.UserBox.Size = New System.Drawing.Size(233, 16)
        Me.UserBox.TabIndex = 78
        '
        'UserLabel
        '
        Me.UserLabel.Location = New System.Drawing.Point(16, 27)
        Me.UserLabel.Name = "UserLabel"
        Me.UserLabel.Size = New System.Drawing.Size(57, 21)
        Me.UserLabel.TabIndex = 80
        Me.UserLabel.Text = StringTable.GetString(-1176783636)
        '
        'PathBox
        '
        Me.PathBox.Location = New System.Drawing.Point(80, 57)
        Me.PathBox.Name = "PathBox"
        Me.PathBox.Size = New System.Drawing.Size(233, 16)
        Me.PathBox.TabIndex = 76
        '
        'PasswordLabel
        '
        Me.PasswordLabel.Location = New System.Drawing.Point(16, 60)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(49, 17)
        Me.PasswordLabel.TabIndex = 79
        Me.PasswordLabel.Text = StringTable.GetString(-1176783816)
        '
        'PathGroup
        '
        Me.PathGroup.Controls.Add(Me.BrowseButton)
        Me.PathGroup.Controls.Add(Me.HostBox)
        Me.PathGroup.Controls.Add(Me.PortBox)
        Me.PathGroup.Controls.Add(Me.PathLabel)
        Me.PathGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathGroup.Location = New System.Drawing.Point(40, 176)
        Me.PathGroup.Name = "PathGroup"
        Me.PathGroup.Size = New System.Drawing.Size(400, 98)
        Me.PathGroup.TabIndex = 75
        Me.PathGroup.Text = StringTable.GetString(-1176783387)
        '
        'BrowseButton
        '
        Me.BrowseButton.FlatAppearance.BorderSize = 0
        Me.BrowseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrowseButton.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.BrowseButton.Location = New System.Drawing.Point(8, 18)
        Me.BrowseButton.Name = "BrowseButton"
        Me.BrowseButton.Size = New System.Drawing.Size(80, 29)
        Me.BrowseButton.TabIndex = 80
        Me.BrowseButton.Text = StringTable.GetString(-1176783411)
        '
        'HostBox
        '
        Me.HostBox.Location = New System.Drawing.Point(130, 24)
        Me.HostBox.Name = "HostBox"
        Me.HostBox.Size = New System.Drawing.Size(209, 23)
        Me.HostBox.TabIndex = 77
        '
        'PortBox
        '
        Me.PortBox.Location = New System.Drawing.Point(130, 57)
        Me.PortBox.Name = "PortBox"
        Me.PortBox.Size = New System.Drawing.Size(209, 23)
        Me.PortBox.TabIndex = 78
        '
        'PathLabel
        '
        Me.PathLabel.Location = New System.Drawing.Point(24, 60)
        Me.PathLabel.Name = "PathLabel"
        Me.PathLabel.Size = New System.Drawing.Size(49, 21)
        Me.PathLabel.TabIndex = 79
        Me.PathLabel.Text = StringTable.GetString(-1176782003)
        '
        'ServiceGroup
        '
        Me.ServiceGroup.Controls.Add(Me.ServiceLabel)
        Me.ServiceGroup.Controls.Add(Me.ServiceCombo)
        Me.ServiceGroup.Controls.Add(Me.DriveLabel)
        Me.ServiceGroup.Controls.Add(Me.DriveCombo)
        Me.ServiceGroup.Controls.Add(Me.StartCheck)
        Me.ServiceGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceGroup.Location = New System.Drawing.Point(40, 280)
        Me.ServiceGroup.Name = "ServiceGroup"
        Me.ServiceGroup.Size = New System.Drawing.Size(400, 125)
        Me.ServiceGroup.TabIndex = 71
        Me.ServiceGroup.Text = StringTable.GetString(-1176783430)
        '
        'ServiceLabel
        '
        Me.ServiceLabel.Location = New System.Drawing.Point(16, 27)
        Me.ServiceLabel.Name = "ServiceLabel"
        Me.ServiceLabel.Size = New System.Drawing.Size(110, 21)
        Me.ServiceLabel.TabIndex = 80
        Me.ServiceLabel.Text = "ServiceLabel"
        '
        'ServiceCombo
        '
        Me.ServiceCombo.Location = New System.Drawing.Point(130, 24)
        Me.ServiceCombo.Name = "ServiceCombo"
        Me.ServiceCombo.Size = New System.Drawing.Size(137, 23)
        Me.ServiceCombo.TabIndex = 22
        '
        'DriveLabel
        '
        Me.DriveLabel.Location = New System.Drawing.Point(16, 60)
        Me.DriveLabel.Name = "DriveLabel"
        Me.DriveLabel.Size = New System.Drawing.Size(110, 17)
        Me.DriveLabel.TabIndex = 79
        Me.DriveLabel.Text = "DriveLabel"
        '
        'DriveCombo
        '
        Me.DriveCombo.Location = New System.Drawing.Point(130, 57)
        Me.DriveCombo.Name = "DriveCombo"
        Me.DriveCombo.Size = New System.Drawing.Size(137, 23)
        Me.DriveCombo.TabIndex = 24
        '
        'StartCheck
        '
        Me.StartCheck.Location = New System.Drawing.Point(16, 90)
        Me.StartCheck.Name = "StartCheck"
        Me.StartCheck.Size = New System.Drawing.Size(120, 20)
        Me.StartCheck.TabIndex = 94
        Me.StartCheck.Text = "StartCheck"
        '
        'PasswordBox
        '
        Me.PasswordBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PasswordBox.Location = New System.Drawing.Point(1056, 9)
        Me.PasswordBox.Name = "PasswordBox"
        Me.PasswordBox.Size = New System.Drawing.Size(89, 20)
        Me.PasswordBox.TabIndex = 0
        Me.PasswordBox.Visible = False
        '
        'InfoLabelOne
        '
        Me.InfoLabelOne.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.InfoLabelOne.Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabelOne.Location = New System.Drawing.Point(959, 9)
        Me.InfoLabelOne.Name = "InfoLabelOne"
        Me.InfoLabelOne.Size = New System.Drawing.Size(17, 17)
        Me.InfoLabelOne.TabIndex = 4
        Me.InfoLabelOne.Visible = False
        '
        'InfoLabelTwo
        '
        Me.InfoLabelTwo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.InfoLabelTwo.Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabelTwo.Location = New System.Drawing.Point(975, 9)
        Me.InfoLabelTwo.Name = "InfoLabelTwo"
        Me.InfoLabelTwo.Size = New System.Drawing.Size(17, 17)
        Me.InfoLabelTwo.TabIndex = 3
        Me.InfoLabelTwo.Visible = False
        '
        'InfoLabelThree
        '
        Me.InfoLabelThree.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.InfoLabelThree.Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabelThree.Location = New System.Drawing.Point(991, 9)
        Me.InfoLabelThree.Name = "InfoLabelThree"
        Me.InfoLabelThree.Size = New System.Drawing.Size(17, 17)
        Me.InfoLabelThree.TabIndex = 2
        Me.InfoLabelThree.Visible = False
        '
        'InfoLabelFour
        '
        Me.InfoLabelFour.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.InfoLabelFour.Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabelFour.Location = New System.Drawing.Point(1007, 9)
        Me.InfoLabelFour.Name = "InfoLabelFour"
        Me.InfoLabelFour.Size = New System.Drawing.Size(17, 17)
        Me.InfoLabelFour.TabIndex = 1
        Me.InfoLabelFour.Visible = False
        '
        'FooterPanel
        '
        Me.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.FooterPanel.Controls.Add(Me.OkButton)
        Me.FooterPanel.Controls.Add(Me.CancelButton)
        Me.FooterPanel.Controls.Add(Me.ApplyButton)
        Me.FooterPanel.Controls.Add(Me.OptionCheck01)
        Me.FooterPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FooterPanel.Location = New System.Drawing.Point(0, 592)
        Me.FooterPanel.Name = "FooterPanel"
        Me.FooterPanel.Size = New System.Drawing.Size(1234, 69)
        Me.FooterPanel.TabIndex = 92
        '
        'OkButton
        '
        Me.OkButton.FlatAppearance.BorderSize = 0
        Me.OkButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OkButton.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!)
        Me.OkButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.OkButton.Image = Resources2.GetBitmap39()
        Me.OkButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OkButton.Location = New System.Drawing.Point(322, 10)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(150, 46)
        Me.OkButton.TabIndex = 123
        Me.OkButton.Text = StringTable.GetString(-1176785091)
        Me.OkButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.CancelButton.FlatAppearance.BorderSize = 0
        Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CancelButton.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.CancelButton.Image = Resources2.GetBitmap43()
        Me.CancelButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CancelButton.Location = New System.Drawing.Point(10, 10)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(150, 46)
        Me.CancelButton.TabIndex = 68
        Me.CancelButton.Text = StringTable.GetString(-1176783265)
        '
        'ApplyButton
        '
        Me.ApplyButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.ApplyButton.FlatAppearance.BorderSize = 0
        Me.ApplyButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ApplyButton.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplyButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ApplyButton.Location = New System.Drawing.Point(166, 10)
        Me.ApplyButton.Name = "ApplyButton"
        Me.ApplyButton.Size = New System.Drawing.Size(150, 46)
        Me.ApplyButton.TabIndex = 67
        Me.ApplyButton.Text = StringTable.GetString(-1176783352)
        '
        'OptionCheck01
        '
        Me.OptionCheck01.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.OptionCheck01.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.OptionCheck01.Location = New System.Drawing.Point(716, 25)
        Me.OptionCheck01.Name = "OptionCheck01"
        Me.OptionCheck01.Size = New System.Drawing.Size(145, 29)
        Me.OptionCheck01.TabIndex = 65
        Me.OptionCheck01.Text = StringTable.GetString(-1176782858)
        '
        'OptionGroup01
        '
        Me.OptionGroup01.Controls.Add(Me.OptionCheck02)
        Me.OptionGroup01.Controls.Add(Me.OptionCheck03)
        Me.OptionGroup01.Controls.Add(Me.OptionCheck04)
        Me.OptionGroup01.Controls.Add(Me.OptionCheck05)
        Me.OptionGroup01.Controls.Add(Me.OptionCheck06)
        Me.OptionGroup01.Controls.Add(Me.OptionCheck07)
        Me.OptionGroup01.Controls.Add(Me.OptionCheck08)
        Me.OptionGroup01.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
        Me.OptionGroup01.Location = New System.Drawing.Point(446, 184)
        Me.OptionGroup01.Name = "OptionGroup01"
        Me.OptionGroup01.Size = New System.Drawing.Size(400, 104)
        Me.OptionGroup01.TabIndex = 133
        Me.OptionGroup01.Text = StringTable.GetString(-1176784378)
        '
        'OptionCheck02
        '
        Me.OptionCheck02.Location = New System.Drawing.Point(16, 32)
        Me.OptionCheck02.Name = "OptionCheck02"
        Me.OptionCheck02.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck02.TabIndex = 51
        Me.OptionCheck02.Text = StringTable.GetString(-1176783904)
        '
        'OptionCheck03
        '
        Me.OptionCheck03.Location = New System.Drawing.Point(112, 32)
        Me.OptionCheck03.Name = "OptionCheck03"
        Me.OptionCheck03.Size = New System.Drawing.Size(73, 23)
        Me.OptionCheck03.TabIndex = 49
        Me.OptionCheck03.Text = StringTable.GetString(-1176783954)
        '
        'OptionCheck04
        '
        Me.OptionCheck04.Location = New System.Drawing.Point(208, 30)
        Me.OptionCheck04.Name = "OptionCheck04"
        Me.OptionCheck04.Size = New System.Drawing.Size(89, 23)
        Me.OptionCheck04.TabIndex = 50
        Me.OptionCheck04.Text = StringTable.GetString(-1176783921)
        '
        'OptionCheck05
        '
        Me.OptionCheck05.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptionCheck05.Location = New System.Drawing.Point(304, 29)
        Me.OptionCheck05.Name = "OptionCheck05"
        Me.OptionCheck05.Size = New System.Drawing.Size(73, 23)
        Me.OptionCheck05.TabIndex = 47
        Me.OptionCheck05.Text = StringTable.GetString(-1176784018)
        '
        'OptionCheck06
        '
        Me.OptionCheck06.Location = New System.Drawing.Point(16, 63)
        Me.OptionCheck06.Name = "OptionCheck06"
        Me.OptionCheck06.Size = New System.Drawing.Size(89, 23)
        Me.OptionCheck06.TabIndex = 48
        Me.OptionCheck06.Text = StringTable.GetString(-1176783988)
        '
        'OptionCheck07
        '
        Me.OptionCheck07.Location = New System.Drawing.Point(112, 63)
        Me.OptionCheck07.Name = "OptionCheck07"
        Me.OptionCheck07.Size = New System.Drawing.Size(81, 23)
        Me.OptionCheck07.TabIndex = 45
        Me.OptionCheck07.Text = StringTable.GetString(-1176784084)
        '
        'OptionCheck08
        '
        Me.OptionCheck08.Location = New System.Drawing.Point(208, 63)
        Me.OptionCheck08.Name = "OptionCheck08"
        Me.OptionCheck08.Size = New System.Drawing.Size(65, 23)
        Me.OptionCheck08.TabIndex = 46
        Me.OptionCheck08.Text = StringTable.GetString(-1176784053)
        '
        'OptionGroup02
        '
        Me.OptionGroup02.Controls.Add(Me.OptionCheck09)
        Me.OptionGroup02.Controls.Add(Me.OptionCheck10)
        Me.OptionGroup02.Controls.Add(Me.OptionCheck11)
        Me.OptionGroup02.Controls.Add(Me.OptionCheck12)
        Me.OptionGroup02.Controls.Add(Me.OptionCheck13)
        Me.OptionGroup02.Controls.Add(Me.OptionCheck14)
        Me.OptionGroup02.Controls.Add(Me.OptionCheck15)
        Me.OptionGroup02.Controls.Add(Me.OptionCheck16)
        Me.OptionGroup02.Controls.Add(Me.OptionCheck17)
        Me.OptionGroup02.Controls.Add(Me.OptionCheck18)
        Me.OptionGroup02.Controls.Add(Me.OptionCheck19)
        Me.OptionGroup02.Controls.Add(Me.OptionCheck20)
        Me.OptionGroup02.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
        Me.OptionGroup02.Location = New System.Drawing.Point(446, 40)
        Me.OptionGroup02.Name = "OptionGroup02"
        Me.OptionGroup02.Size = New System.Drawing.Size(400, 138)
        Me.OptionGroup02.TabIndex = 132
        Me.OptionGroup02.Text = StringTable.GetString(-1176784067)
        '
        'OptionCheck09
        '
        Me.OptionCheck09.FlatAppearance.BorderSize = 0
        Me.OptionCheck09.Location = New System.Drawing.Point(16, 32)
        Me.OptionCheck09.Name = "OptionCheck09"
        Me.OptionCheck09.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck09.TabIndex = 34
        Me.OptionCheck09.Text = StringTable.GetString(-1176793616)
        '
        'OptionCheck10
        '
        Me.OptionCheck10.FlatAppearance.BorderSize = 0
        Me.OptionCheck10.Location = New System.Drawing.Point(112, 32)
        Me.OptionCheck10.Name = "OptionCheck10"
        Me.OptionCheck10.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck10.TabIndex = 40
        Me.OptionCheck10.Text = StringTable.GetString(-1176793967)
        '
        'OptionCheck11
        '
        Me.OptionCheck11.FlatAppearance.BorderSize = 0
        Me.OptionCheck11.Location = New System.Drawing.Point(208, 32)
        Me.OptionCheck11.Name = "OptionCheck11"
        Me.OptionCheck11.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck11.TabIndex = 37
        Me.OptionCheck11.Text = StringTable.GetString(-1176794054)
        '
        'OptionCheck12
        '
        Me.OptionCheck12.FlatAppearance.BorderSize = 0
        Me.OptionCheck12.Location = New System.Drawing.Point(304, 32)
        Me.OptionCheck12.Name = "OptionCheck12"
        Me.OptionCheck12.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck12.TabIndex = 35
        Me.OptionCheck12.Text = StringTable.GetString(-1176793883)
        '
        'OptionCheck13
        '
        Me.OptionCheck13.FlatAppearance.BorderSize = 0
        Me.OptionCheck13.Location = New System.Drawing.Point(16, 63)
        Me.OptionCheck13.Name = "OptionCheck13"
        Me.OptionCheck13.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck13.TabIndex = 43
        Me.OptionCheck13.Text = StringTable.GetString(-1176793862)
        '
        'OptionCheck14
        '
        Me.OptionCheck14.FlatAppearance.BorderSize = 0
        Me.OptionCheck14.Location = New System.Drawing.Point(112, 63)
        Me.OptionCheck14.Name = "OptionCheck14"
        Me.OptionCheck14.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck14.TabIndex = 41
        Me.OptionCheck14.Text = StringTable.GetString(-1176793921)
        '
        'OptionCheck15
        '
        Me.OptionCheck15.FlatAppearance.BorderSize = 0
        Me.OptionCheck15.Location = New System.Drawing.Point(208, 63)
        Me.OptionCheck15.Name = "OptionCheck15"
        Me.OptionCheck15.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck15.TabIndex = 36
        Me.OptionCheck15.Text = StringTable.GetString(-1176794085)
        '
        'OptionCheck16
        '
        Me.OptionCheck16.FlatAppearance.BorderSize = 0
        Me.OptionCheck16.Location = New System.Drawing.Point(304, 63)
        Me.OptionCheck16.Name = "OptionCheck16"
        Me.OptionCheck16.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck16.TabIndex = 33
        Me.OptionCheck16.Text = StringTable.GetString(-1176793646)
        '
        'OptionCheck17
        '
        Me.OptionCheck17.FlatAppearance.BorderSize = 0
        Me.OptionCheck17.Location = New System.Drawing.Point(16, 96)
        Me.OptionCheck17.Name = "OptionCheck17"
        Me.OptionCheck17.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck17.TabIndex = 38
        Me.OptionCheck17.Text = StringTable.GetString(-1176794022)
        '
        'OptionCheck18
        '
        Me.OptionCheck18.FlatAppearance.BorderSize = 0
        Me.OptionCheck18.Location = New System.Drawing.Point(112, 96)
        Me.OptionCheck18.Name = "OptionCheck18"
        Me.OptionCheck18.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck18.TabIndex = 42
        Me.OptionCheck18.Text = StringTable.GetString(-1176793891)
        '
        'OptionCheck19
        '
        Me.OptionCheck19.FlatAppearance.BorderSize = 0
        Me.OptionCheck19.Location = New System.Drawing.Point(208, 96)
        Me.OptionCheck19.Name = "OptionCheck19"
        Me.OptionCheck19.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck19.TabIndex = 39
        Me.OptionCheck19.Text = StringTable.GetString(-1176793986)
        '
        'OptionCheck20
        '
        Me.OptionCheck20.FlatAppearance.BorderSize = 0
        Me.OptionCheck20.Location = New System.Drawing.Point(304, 96)
        Me.OptionCheck20.Name = "OptionCheck20"
        Me.OptionCheck20.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck20.TabIndex = 32
        Me.OptionCheck20.Text = StringTable.GetString(-1176793679)
        '
        'OptionGroup03
        '
        Me.OptionGroup03.Controls.Add(Me.OptionCheck21)
        Me.OptionGroup03.Controls.Add(Me.OptionCheck22)
        Me.OptionGroup03.Controls.Add(Me.OptionCheck23)
        Me.OptionGroup03.Controls.Add(Me.OptionCheck30)
        Me.OptionGroup03.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionGroup03.Location = New System.Drawing.Point(446, 444)
        Me.OptionGroup03.Name = "OptionGroup03"
        Me.OptionGroup03.Size = New System.Drawing.Size(400, 69)
        Me.OptionGroup03.TabIndex = 131
        Me.OptionGroup03.Text = StringTable.GetString(-1176793707)
        '
        'OptionCheck21
        '
        Me.OptionCheck21.Location = New System.Drawing.Point(16, 28)
        Me.OptionCheck21.Name = "OptionCheck21"
        Me.OptionCheck21.Size = New System.Drawing.Size(97, 20)
        Me.OptionCheck21.TabIndex = 70
        Me.OptionCheck21.Text = StringTable.GetString(-1176793731)
        '
        'OptionCheck22
        '
        Me.OptionCheck22.Location = New System.Drawing.Point(116, 28)
        Me.OptionCheck22.Name = "OptionCheck22"
        Me.OptionCheck22.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheck22.TabIndex = 69
        Me.OptionCheck22.Text = StringTable.GetString(-1176793818)
        '
        'OptionCheck23
        '
        Me.OptionCheck23.Location = New System.Drawing.Point(208, 28)
        Me.OptionCheck23.Name = "OptionCheck23"
        Me.OptionCheck23.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheck23.TabIndex = 68
        Me.OptionCheck23.Text = StringTable.GetString(-1176793855)
        '
        'OptionCheck30
        '
        Me.OptionCheck30.Location = New System.Drawing.Point(299, 28)
        Me.OptionCheck30.Name = "OptionCheck30"
        Me.OptionCheck30.Size = New System.Drawing.Size(97, 20)
        Me.OptionCheck30.TabIndex = 67
        Me.OptionCheck30.Text = StringTable.GetString(-1176793367)
        Me.OptionCheck30.Visible = False
        '
        'OptionGroup04
        '
        Me.OptionGroup04.Controls.Add(Me.OptionCheck24)
        Me.OptionGroup04.Controls.Add(Me.OptionCheck25)
        Me.OptionGroup04.Controls.Add(Me.OptionCheck26)
        Me.OptionGroup04.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionGroup04.Location = New System.Drawing.Point(446, 369)
        Me.OptionGroup04.Name = "OptionGroup04"
        Me.OptionGroup04.Size = New System.Drawing.Size(400, 69)
        Me.OptionGroup04.TabIndex = 130
        Me.OptionGroup04.Text = StringTable.GetString(-1176793399)
        '
        'OptionCheck24
        '
        Me.OptionCheck24.Location = New System.Drawing.Point(16, 28)
        Me.OptionCheck24.Name = "OptionCheck24"
        Me.OptionCheck24.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheck24.TabIndex = 59
        Me.OptionCheck24.Text = StringTable.GetString(-1176793423)
        '
        'OptionCheck25
        '
        Me.OptionCheck25.Location = New System.Drawing.Point(112, 28)
        Me.OptionCheck25.Name = "OptionCheck25"
        Me.OptionCheck25.Size = New System.Drawing.Size(73, 20)
        Me.OptionCheck25.TabIndex = 58
        Me.OptionCheck25.Text = StringTable.GetString(-1176793453)
        '
        'OptionCheck26
        '
        Me.OptionCheck26.Location = New System.Drawing.Point(192, 28)
        Me.OptionCheck26.Name = "OptionCheck26"
        Me.OptionCheck26.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheck26.TabIndex = 57
        Me.OptionCheck26.Text = StringTable.GetString(-1176793482)
        '
        'OptionGroup05
        '
        Me.OptionGroup05.Controls.Add(Me.OptionCheck27)
        Me.OptionGroup05.Controls.Add(Me.OptionCheck28)
        Me.OptionGroup05.Controls.Add(Me.OptionCheck29)
        Me.OptionGroup05.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionGroup05.Location = New System.Drawing.Point(446, 294)
        Me.OptionGroup05.Name = "OptionGroup05"
        Me.OptionGroup05.Size = New System.Drawing.Size(400, 69)
        Me.OptionGroup05.TabIndex = 129
        Me.OptionGroup05.Text = StringTable.GetString(-1176793524)
        '
        'OptionCheck27
        '
        Me.OptionCheck27.Location = New System.Drawing.Point(16, 28)
        Me.OptionCheck27.Name = "OptionCheck27"
        Me.OptionCheck27.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheck27.TabIndex = 55
        Me.OptionCheck27.Text = StringTable.GetString(-1176793546)
        '
        'OptionCheck28
        '
        Me.OptionCheck28.Location = New System.Drawing.Point(112, 28)
        Me.OptionCheck28.Name = "OptionCheck28"
        Me.OptionCheck28.Size = New System.Drawing.Size(73, 20)
        Me.OptionCheck28.TabIndex = 54
        Me.OptionCheck28.Text = StringTable.GetString(-1176793592)
        '
        'OptionCheck29
        '
        Me.OptionCheck29.Location = New System.Drawing.Point(192, 28)
        Me.OptionCheck29.Name = "OptionCheck29"
        Me.OptionCheck29.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheck29.TabIndex = 53
        Me.OptionCheck29.Text = StringTable.GetString(-1176793109)
        '
        'OptionGroup06
        '
        Me.OptionGroup06.Controls.Add(Me.ValueBox01)
        Me.OptionGroup06.Controls.Add(Me.ValueLabel01)
        Me.OptionGroup06.Controls.Add(Me.ValueBox02)
        Me.OptionGroup06.Controls.Add(Me.ValueLabel02)
        Me.OptionGroup06.Controls.Add(Me.ValueBox03)
        Me.OptionGroup06.Controls.Add(Me.ValueLabel03)
        Me.OptionGroup06.Controls.Add(Me.ValueBox04)
        Me.OptionGroup06.Controls.Add(Me.ValueLabel04)
        Me.OptionGroup06.Controls.Add(Me.ValueBox05)
        Me.OptionGroup06.Controls.Add(Me.ValueLabel05)
        Me.OptionGroup06.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
        Me.OptionGroup06.Location = New System.Drawing.Point(852, 260)
        Me.OptionGroup06.Name = "OptionGroup06"
        Me.OptionGroup06.Size = New System.Drawing.Size(330, 225)
        Me.OptionGroup06.TabIndex = 136
        Me.OptionGroup06.Text = StringTable.GetString(-1176784207)
        '
        'ValueBox01
        '
        Me.ValueBox01.Location = New System.Drawing.Point(88, 43)
        Me.ValueBox01.Name = "ValueBox01"
        Me.ValueBox01.Size = New System.Drawing.Size(209, 16)
        Me.ValueBox01.TabIndex = 10
        '
        'ValueLabel01
        '
        Me.ValueLabel01.Location = New System.Drawing.Point(16, 45)
        Me.ValueLabel01.Name = "ValueLabel01"
        Me.ValueLabel01.Size = New System.Drawing.Size(65, 23)
        Me.ValueLabel01.TabIndex = 13
        Me.ValueLabel01.Text = StringTable.GetString(-1176785790)
        '
        'ValueBox02
        '
        Me.ValueBox02.Location = New System.Drawing.Point(88, 76)
        Me.ValueBox02.Name = "ValueBox02"
        Me.ValueBox02.Size = New System.Drawing.Size(209, 16)
        Me.ValueBox02.TabIndex = 9
        '
        'ValueLabel02
        '
        Me.ValueLabel02.Location = New System.Drawing.Point(16, 78)
        Me.ValueLabel02.Name = "ValueLabel02"
        Me.ValueLabel02.Size = New System.Drawing.Size(57, 23)
        Me.ValueLabel02.TabIndex = 14
        Me.ValueLabel02.Text = StringTable.GetString(-1176785773)
        '
        'ValueBox03
        '
        Me.ValueBox03.Location = New System.Drawing.Point(88, 109)
        Me.ValueBox03.Name = "ValueBox03"
        Me.ValueBox03.Size = New System.Drawing.Size(209, 16)
        Me.ValueBox03.TabIndex = 8
        '
        'ValueLabel03
        '
        Me.ValueLabel03.Location = New System.Drawing.Point(17, 111)
        Me.ValueLabel03.Name = "ValueLabel03"
        Me.ValueLabel03.Size = New System.Drawing.Size(57, 23)
        Me.ValueLabel03.TabIndex = 11
        Me.ValueLabel03.Text = StringTable.GetString(-1176785819)
        '
        'ValueBox04
        '
        Me.ValueBox04.Location = New System.Drawing.Point(88, 142)
        Me.ValueBox04.Name = "ValueBox04"
        Me.ValueBox04.Size = New System.Drawing.Size(209, 16)
        Me.ValueBox04.TabIndex = 7
        '
        'ValueLabel04
        '
        Me.ValueLabel04.Location = New System.Drawing.Point(16, 144)
        Me.ValueLabel04.Name = "ValueLabel04"
        Me.ValueLabel04.Size = New System.Drawing.Size(65, 23)
        Me.ValueLabel04.TabIndex = 12
        Me.ValueLabel04.Text = StringTable.GetString(-1176785802)
        '
        'ValueBox05
        '
        Me.ValueBox05.Location = New System.Drawing.Point(88, 175)
        Me.ValueBox05.Name = "ValueBox05"
        Me.ValueBox05.Size = New System.Drawing.Size(209, 16)
        Me.ValueBox05.TabIndex = 6
        '
        'ValueLabel05
        '
        Me.ValueLabel05.Location = New System.Drawing.Point(17, 177)
        Me.ValueLabel05.Name = "ValueLabel05"
        Me.ValueLabel05.Size = New System.Drawing.Size(41, 23)
        Me.ValueLabel05.TabIndex = 15
        Me.ValueLabel05.Text = StringTable.GetString(-1176785850)
        '
        'OptionGroup07
        '
        Me.OptionGroup07.Controls.Add(Me.ChoiceCombo01)
        Me.OptionGroup07.Controls.Add(Me.CaptionLabel01)
        Me.OptionGroup07.Controls.Add(Me.ChoiceCombo02)
        Me.OptionGroup07.Controls.Add(Me.CaptionLabel02)
        Me.OptionGroup07.Controls.Add(Me.ChoiceCombo03)
        Me.OptionGroup07.Controls.Add(Me.CaptionLabel03)
        Me.OptionGroup07.Controls.Add(Me.ChoiceCombo04)
        Me.OptionGroup07.Controls.Add(Me.CaptionLabel04)
        Me.OptionGroup07.Controls.Add(Me.ChoiceCombo05)
        Me.OptionGroup07.Controls.Add(Me.CaptionLabel05)
        Me.OptionGroup07.Controls.Add(Me.ActionButton01)
        Me.OptionGroup07.Controls.Add(Me.ActionButton02)
        Me.OptionGroup07.Controls.Add(Me.ActionButton03)
        Me.OptionGroup07.Controls.Add(Me.ActionButton04)
        Me.OptionGroup07.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
        Me.OptionGroup07.Location = New System.Drawing.Point(852, 40)
        Me.OptionGroup07.Name = "OptionGroup07"
        Me.OptionGroup07.Size = New System.Drawing.Size(330, 214)
        Me.OptionGroup07.TabIndex = 135
        Me.OptionGroup07.Text = StringTable.GetString(-1176794973)
        '
        'ChoiceCombo01
        '
        Me.ChoiceCombo01.Location = New System.Drawing.Point(88, 32)
        Me.ChoiceCombo01.Name = "ChoiceCombo01"
        Me.ChoiceCombo01.Size = New System.Drawing.Size(137, 23)
        Me.ChoiceCombo01.TabIndex = 22
        '
        'CaptionLabel01
        '
        Me.CaptionLabel01.Location = New System.Drawing.Point(16, 36)
        Me.CaptionLabel01.Name = "CaptionLabel01"
        Me.CaptionLabel01.Size = New System.Drawing.Size(65, 23)
        Me.CaptionLabel01.TabIndex = 28
        Me.CaptionLabel01.Text = StringTable.GetString(-1176785790)
        '
        'ChoiceCombo02
        '
        Me.ChoiceCombo02.Location = New System.Drawing.Point(88, 65)
        Me.ChoiceCombo02.Name = "ChoiceCombo02"
        Me.ChoiceCombo02.Size = New System.Drawing.Size(137, 23)
        Me.ChoiceCombo02.TabIndex = 24
        '
        'CaptionLabel02
        '
        Me.CaptionLabel02.Location = New System.Drawing.Point(16, 69)
        Me.CaptionLabel02.Name = "CaptionLabel02"
        Me.CaptionLabel02.Size = New System.Drawing.Size(57, 23)
        Me.CaptionLabel02.TabIndex = 29
        Me.CaptionLabel02.Text = StringTable.GetString(-1176785773)
        '
        'ChoiceCombo03
        '
        Me.ChoiceCombo03.Location = New System.Drawing.Point(88, 98)
        Me.ChoiceCombo03.Name = "ChoiceCombo03"
        Me.ChoiceCombo03.Size = New System.Drawing.Size(137, 23)
        Me.ChoiceCombo03.TabIndex = 21
        '
        'CaptionLabel03
        '
        Me.CaptionLabel03.Location = New System.Drawing.Point(16, 103)
        Me.CaptionLabel03.Name = "CaptionLabel03"
        Me.CaptionLabel03.Size = New System.Drawing.Size(57, 23)
        Me.CaptionLabel03.TabIndex = 26
        Me.CaptionLabel03.Text = StringTable.GetString(-1176785819)
        '
        'ChoiceCombo04
        '
        Me.ChoiceCombo04.Location = New System.Drawing.Point(88, 131)
        Me.ChoiceCombo04.Name = "ChoiceCombo04"
        Me.ChoiceCombo04.Size = New System.Drawing.Size(137, 23)
        Me.ChoiceCombo04.TabIndex = 23
        '
        'CaptionLabel04
        '
        Me.CaptionLabel04.Location = New System.Drawing.Point(17, 136)
        Me.CaptionLabel04.Name = "CaptionLabel04"
        Me.CaptionLabel04.Size = New System.Drawing.Size(65, 23)
        Me.CaptionLabel04.TabIndex = 27
        Me.CaptionLabel04.Text = StringTable.GetString(-1176785802)
        '
        'ChoiceCombo05
        '
        Me.ChoiceCombo05.Location = New System.Drawing.Point(88, 164)
        Me.ChoiceCombo05.Name = "ChoiceCombo05"
        Me.ChoiceCombo05.Size = New System.Drawing.Size(137, 23)
        Me.ChoiceCombo05.TabIndex = 25
        '
        'CaptionLabel05
        '
        Me.CaptionLabel05.Location = New System.Drawing.Point(17, 166)
        Me.CaptionLabel05.Name = "CaptionLabel05"
        Me.CaptionLabel05.Size = New System.Drawing.Size(41, 23)
        Me.CaptionLabel05.TabIndex = 30
        Me.CaptionLabel05.Text = StringTable.GetString(-1176785850)
        '
        'ActionButton01
        '
        Me.ActionButton01.FlatAppearance.BorderSize = 0
        Me.ActionButton01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton01.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ActionButton01.Location = New System.Drawing.Point(243, 27)
        Me.ActionButton01.Name = "ActionButton01"
        Me.ActionButton01.Size = New System.Drawing.Size(80, 29)
        Me.ActionButton01.TabIndex = 20
        Me.ActionButton01.Text = StringTable.GetString(-1176783595)
        '
        'ActionButton02
        '
        Me.ActionButton02.FlatAppearance.BorderSize = 0
        Me.ActionButton02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton02.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ActionButton02.Location = New System.Drawing.Point(243, 61)
        Me.ActionButton02.Name = "ActionButton02"
        Me.ActionButton02.Size = New System.Drawing.Size(80, 29)
        Me.ActionButton02.TabIndex = 19
        Me.ActionButton02.Text = StringTable.GetString(-1176783595)
        '
        'ActionButton03
        '
        Me.ActionButton03.FlatAppearance.BorderSize = 0
        Me.ActionButton03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton03.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ActionButton03.Location = New System.Drawing.Point(243, 126)
        Me.ActionButton03.Name = "ActionButton03"
        Me.ActionButton03.Size = New System.Drawing.Size(80, 29)
        Me.ActionButton03.TabIndex = 18
        Me.ActionButton03.Text = StringTable.GetString(-1176783595)
        '
        'ActionButton04
        '
        Me.ActionButton04.FlatAppearance.BorderSize = 0
        Me.ActionButton04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton04.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ActionButton04.Location = New System.Drawing.Point(243, 159)
        Me.ActionButton04.Name = "ActionButton04"
        Me.ActionButton04.Size = New System.Drawing.Size(80, 29)
        Me.ActionButton04.TabIndex = 17
        Me.ActionButton04.Text = StringTable.GetString(-1176783595)
        '
        'OptionsForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1234, 661)
        Me.Controls.Add(Me.OptionGroup07)
        Me.Controls.Add(Me.OptionGroup06)
        Me.Controls.Add(Me.OptionGroup05)
        Me.Controls.Add(Me.OptionGroup04)
        Me.Controls.Add(Me.OptionGroup03)
        Me.Controls.Add(Me.OptionGroup02)
        Me.Controls.Add(Me.OptionGroup01)
        Me.Controls.Add(Me.FooterPanel)
        Me.Controls.Add(Me.InfoLabelFour)
        Me.Controls.Add(Me.InfoLabelThree)
        Me.Controls.Add(Me.InfoLabelTwo)
        Me.Controls.Add(Me.InfoLabelOne)
        Me.Controls.Add(Me.PasswordBox)
        Me.Controls.Add(Me.ServiceGroup)
        Me.Controls.Add(Me.PathGroup)
        Me.Controls.Add(Me.AccountGroup)
        Me.Font = New System.Drawing.Font(StringTable.GetString(-1176785151), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "OptionsForm2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = StringTable.GetString(-1176790912)
        Me.AccountGroup.ResumeLayout(False)
        Me.AccountGroup.PerformLayout()
        Me.PathGroup.ResumeLayout(False)
        Me.PathGroup.PerformLayout()
        Me.ServiceGroup.ResumeLayout(False)
        Me.ServiceGroup.PerformLayout()
        Me.FooterPanel.ResumeLayout(False)
        Me.OptionGroup01.ResumeLayout(False)
        Me.OptionGroup02.ResumeLayout(False)
        Me.OptionGroup03.ResumeLayout(False)
        Me.OptionGroup04.ResumeLayout(False)
        Me.OptionGroup05.ResumeLayout(False)
        Me.OptionGroup06.ResumeLayout(False)
        Me.OptionGroup06.PerformLayout()
        Me.OptionGroup07.ResumeLayout(False)
        Me.OptionGroup07.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
