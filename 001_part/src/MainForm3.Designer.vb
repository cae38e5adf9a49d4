Partial Friend NotInheritable Class MainForm3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Me._toolTip = New System.Windows.Forms.ToolTip(Me._components)
        Me._securityGroup = New System.Windows.Forms.GroupBox
        Me._userTextBox = New System.Windows.Forms.TextBox
        Me._userLabel = New System.Windows.Forms.Label
        Me._passwordTextBox = New System.Windows.Forms.TextBox
        Me._passwordLabel = New System.Windows.Forms.Label
        Me._keyTextBox = New System.Windows.Forms.TextBox
        Me._keyLabel = New System.Windows.Forms.Label
        Me._bottomGroup = New System.Windows.Forms.GroupBox
        Me._noteLabel = New System.Windows.Forms.Label
        Me._noteTextBox = New System.Windows.Forms.TextBox
        Me._limitLabel = New System.Windows.Forms.Label
        Me._statusLabel = New System.Windows.Forms.Label
        Me._hintLabel = New System.Windows.Forms.Label
        Me._hintTextBox = New System.Windows.Forms.TextBox
        Me._connectionGroup = New System.Windows.Forms.GroupBox
        Me._localRadio = New System.Windows.Forms.RadioButton
        Me._remoteRadio = New System.Windows.Forms.RadioButton
        Me._previewPanel = New System.Windows.Forms.Panel
        Me._cancelButton = New System.Windows.Forms.Button
        Me._applyButton = New System.Windows.Forms.Button
        Me._saveButton = New System.Windows.Forms.Button
        Me._enableLogCheck = New System.Windows.Forms.CheckBox
        Me._filterGroup = New System.Windows.Forms.GroupBox
        Me._filterAllCheck = New System.Windows.Forms.CheckBox
        Me._filterErrorsCheck = New System.Windows.Forms.CheckBox
        Me._filterWarningsCheck = New System.Windows.Forms.CheckBox
        Me._filterInfoCheck = New System.Windows.Forms.CheckBox
        Me._filterDebugCheck = New System.Windows.Forms.CheckBox
        Me._filterTraceCheck = New System.Windows.Forms.CheckBox
        Me._filterFatalCheck = New System.Windows.Forms.CheckBox
        Me._filterCustomCheck = New System.Windows.Forms.CheckBox
        Me._displayGroup = New System.Windows.Forms.GroupBox
        Me._showGridCheck = New System.Windows.Forms.CheckBox
        Me._showToolbarCheck = New System.Windows.Forms.CheckBox
        Me._showStatusCheck = New System.Windows.Forms.CheckBox
        Me._wrapTextCheck = New System.Windows.Forms.CheckBox
        Me._highlightCheck = New System.Windows.Forms.CheckBox
        Me._autoSaveCheck = New System.Windows.Forms.CheckBox
        Me._confirmCheck = New System.Windows.Forms.CheckBox
        Me._backupCheck = New System.Windows.Forms.CheckBox
        Me._exportCheck = New System.Windows.Forms.CheckBox
        Me._importCheck = New System.Windows.Forms.CheckBox
        Me._advancedGroup = New System.Windows.Forms.GroupBox
        Me._retryCheck = New System.Windows.Forms.CheckBox
        Me._pauseCheck = New System.Windows.Forms.CheckBox
        Me._resumeCheck = New System.Windows.Forms.CheckBox
        Me._debugCheck = New System.Windows.Forms.CheckBox
        Me._extraGroup = New System.Windows.Forms.GroupBox
        Me._traceCheck = New System.Windows.Forms.CheckBox
        Me._warnCheck = New System.Windows.Forms.CheckBox
        Me._errorCheck = New System.Windows.Forms.CheckBox
        Me._infoCheck = New System.Windows.Forms.CheckBox
        Me._cacheGroup = New System.Windows.Forms.GroupBox
        Me._cacheEnabledCheck = New System.Windows.Forms.CheckBox
        Me._cacheCompressCheck = New System.Windows.Forms.CheckBox
        Me._silentCheck = New System.Windows.Forms.CheckBox
        Me._historyGroup = New System.Windows.Forms.GroupBox
        Me._hostTextBox = New System.Windows.Forms.TextBox
        Me._portTextBox = New System.Windows.Forms.TextBox
        Me._databaseTextBox = New System.Windows.Forms.TextBox
        Me._nameTextBox = New System.Windows.Forms.TextBox
        Me._aliasTextBox = New System.Windows.Forms.TextBox
        Me._aliasLabel = New System.Windows.Forms.Label
        Me._portLabel = New System.Windows.Forms.Label
        Me._hostLabel = New System.Windows.Forms.Label
        Me._nameLabel = New System.Windows.Forms.Label
        Me._previewLabel = New System.Windows.Forms.Label
        Me._loggingGroup = New System.Windows.Forms.GroupBox
        Me._encodingComboBox = New System.Windows.Forms.ComboBox
        Me._levelComboBox = New System.Windows.Forms.ComboBox
        Me._formatComboBox = New System.Windows.Forms.ComboBox
        Me._driverComboBox = New System.Windows.Forms.ComboBox
        Me._modeComboBox = New System.Windows.Forms.ComboBox
        Me._browseButton = New System.Windows.Forms.Button
        Me._refreshButton = New System.Windows.Forms.Button
        Me._testButton = New System.Windows.Forms.Button
        Me._resetButton = New System.Windows.Forms.Button
        Me._sizeLabel = New System.Windows.Forms.Label
        Me._logLevelLabel = New System.Windows.Forms.Label
        Me._logPathLabel = New System.Windows.Forms.Label
        Me._timeoutLabel = New System.Windows.Forms.Label
        Me._logSizeLabel = New System.Windows.Forms.Label
        Me._optionsGroup = New System.Windows.Forms.GroupBox
        Me._autoConnectCheck = New System.Windows.Forms.CheckBox
        Me._verboseCheck = New System.Windows.Forms.CheckBox
        Me._securityGroup.SuspendLayout()
        Me._bottomGroup.SuspendLayout()
        Me._connectionGroup.SuspendLayout()
        Me._previewPanel.SuspendLayout()
        Me._filterGroup.SuspendLayout()
        Me._displayGroup.SuspendLayout()
        Me._advancedGroup.SuspendLayout()
        Me._extraGroup.SuspendLayout()
        Me._cacheGroup.SuspendLayout()
        Me._historyGroup.SuspendLayout()
        Me._loggingGroup.SuspendLayout()
        Me._optionsGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        '_securityGroup
        '
        Me._securityGroup.BackColor = System.Drawing.Color.White
        Me._securityGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._securityGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me._securityGroup.Location = New System.Drawing.Point(40, 40)
        Me._securityGroup.Name = "_securityGroup"
        Me._securityGroup.Size = New System.Drawing.Size(400, 129)
        Me._securityGroup.TabIndex = 87
        Me._securityGroup.Text = "  Setup Database Password    "
        Me._securityGroup.Controls.Add(Me._userTextBox)
        Me._securityGroup.Controls.Add(Me._userLabel)
        Me._securityGroup.Controls.Add(Me._passwordTextBox)
        Me._securityGroup.Controls.Add(Me._passwordLabel)
        Me._securityGroup.Controls.Add(Me._keyTextBox)
        Me._securityGroup.Controls.Add(Me._keyLabel)
        '
        '_userTextBox
        '
        Me._userTextBox.Location = New System.Drawing.Point(130, 56)
        Me._userTextBox.Name = "_userTextBox"
        Me._userTextBox.Size = New System.Drawing.Size(233, 23)
        Me._userTextBox.TabIndex = 92
        '
        '_userLabel
        '
        Me._userLabel.Location = New System.Drawing.Point(32, 64)
        Me._userLabel.Name = "_userLabel"
        Me._userLabel.Size = New System.Drawing.Size(49, 17)
        Me._userLabel.TabIndex = 93
        Me._userLabel.Text = "IPADDRESS"
        '
        '_passwordTextBox
        '
        Me._passwordTextBox.Location = New System.Drawing.Point(130, 85)
        Me._passwordTextBox.Name = "_passwordTextBox"
        Me._passwordTextBox.Size = New System.Drawing.Size(233, 23)
        Me._passwordTextBox.TabIndex = 91
        '
        '_passwordLabel
        '
        Me._passwordLabel.Location = New System.Drawing.Point(32, 96)
        Me._passwordLabel.Name = "_passwordLabel"
        Me._passwordLabel.Size = New System.Drawing.Size(57, 17)
        Me._passwordLabel.TabIndex = 88
        Me._passwordLabel.Text = StringTable.GetString(-1176784715)
        '
        '_keyTextBox
        '
        Me._keyTextBox.Location = New System.Drawing.Point(130, 27)
        Me._keyTextBox.Name = "_keyTextBox"
        Me._keyTextBox.Size = New System.Drawing.Size(233, 23)
        Me._keyTextBox.TabIndex = 90
        '
        '_keyLabel
        '
        Me._keyLabel.Location = New System.Drawing.Point(32, 32)
        Me._keyLabel.Name = "_keyLabel"
        Me._keyLabel.Size = New System.Drawing.Size(57, 21)
        Me._keyLabel.TabIndex = 89
        Me._keyLabel.Text = "USER NAME"
        '
        '_bottomGroup
        '
        Me._bottomGroup.BackColor = System.Drawing.Color.White
        Me._bottomGroup.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._bottomGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me._bottomGroup.Location = New System.Drawing.Point(40, 175)
        Me._bottomGroup.Name = "_bottomGroup"
        Me._bottomGroup.Size = New System.Drawing.Size(400, 338)
        Me._bottomGroup.TabIndex = 129
        Me._bottomGroup.Text = "LOKASI DAN OUTPUT MONITORING"
        Me._bottomGroup.Controls.Add(Me._noteLabel)
        Me._bottomGroup.Controls.Add(Me._noteTextBox)
        Me._bottomGroup.Controls.Add(Me._limitLabel)
        Me._bottomGroup.Controls.Add(Me._statusLabel)
        Me._bottomGroup.Controls.Add(Me._hintLabel)
        Me._bottomGroup.Controls.Add(Me._hintTextBox)
        '
        '_noteLabel
        '
        Me._noteLabel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._noteLabel.Location = New System.Drawing.Point(16, 97)
        Me._noteLabel.Name = "_noteLabel"
        Me._noteLabel.Size = New System.Drawing.Size(104, 20)
        Me._noteLabel.TabIndex = 142
        Me._noteLabel.Text = "Nama Lokasi"
        '
        '_noteTextBox
        '
        Me._noteTextBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._noteTextBox.Location = New System.Drawing.Point(130, 95)
        Me._noteTextBox.Name = "_noteTextBox"
        Me._noteTextBox.Size = New System.Drawing.Size(225, 23)
        Me._noteTextBox.TabIndex = 141
        '
        '_limitLabel
        '
        Me._limitLabel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._limitLabel.Location = New System.Drawing.Point(16, 134)
        Me._limitLabel.Name = "_limitLabel"
        Me._limitLabel.Size = New System.Drawing.Size(57, 20)
        Me._limitLabel.TabIndex = 15
        Me._limitLabel.Text = StringTable.GetString(-1176784715)
        '
        '_statusLabel
        '
        Me._statusLabel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._statusLabel.Location = New System.Drawing.Point(16, 202)
        Me._statusLabel.Name = "_statusLabel"
        Me._statusLabel.Size = New System.Drawing.Size(57, 20)
        Me._statusLabel.TabIndex = 16
        Me._statusLabel.Text = "Min Temp"
        '
        '_hintLabel
        '
        Me._hintLabel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._hintLabel.Location = New System.Drawing.Point(16, 234)
        Me._hintLabel.Name = "_hintLabel"
        Me._hintLabel.Size = New System.Drawing.Size(57, 20)
        Me._hintLabel.TabIndex = 18
        Me._hintLabel.Text = "Default"
        '
        '_hintTextBox
        '
        Me._hintTextBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._hintTextBox.Location = New System.Drawing.Point(130, 230)
        Me._hintTextBox.Name = "_hintTextBox"
        Me._hintTextBox.Size = New System.Drawing.Size(225, 23)
        Me._hintTextBox.TabIndex = 17
        '
        '_connectionGroup
        '
        Me._connectionGroup.BackColor = System.Drawing.Color.White
        Me._connectionGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._connectionGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me._connectionGroup.Location = New System.Drawing.Point(40, 519)
        Me._connectionGroup.Name = "_connectionGroup"
        Me._connectionGroup.Size = New System.Drawing.Size(400, 60)
        Me._connectionGroup.TabIndex = 71
        Me._connectionGroup.Text = "Mode Dummy"
        Me._connectionGroup.Controls.Add(Me._localRadio)
        Me._connectionGroup.Controls.Add(Me._remoteRadio)
        '
        '_localRadio
        '
        Me._localRadio.Location = New System.Drawing.Point(24, 24)
        Me._localRadio.Name = "_localRadio"
        Me._localRadio.Size = New System.Drawing.Size(80, 20)
        Me._localRadio.TabIndex = 73
        Me._localRadio.Text = "Tidak"
        '
        '_remoteRadio
        '
        Me._remoteRadio.Location = New System.Drawing.Point(111, 24)
        Me._remoteRadio.Name = "_remoteRadio"
        Me._remoteRadio.Size = New System.Drawing.Size(80, 20)
        Me._remoteRadio.TabIndex = 72
        Me._remoteRadio.Text = "Ya"
        '
        '_previewPanel
        '
        Me._previewPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._previewPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me._previewPanel.Location = New System.Drawing.Point(0, 592)
        Me._previewPanel.Name = "_previewPanel"
        Me._previewPanel.Size = New System.Drawing.Size(1234, 69)
        Me._previewPanel.TabIndex = 92
        Me._previewPanel.Controls.Add(Me._cancelButton)
        Me._previewPanel.Controls.Add(Me._applyButton)
        Me._previewPanel.Controls.Add(Me._saveButton)
        Me._previewPanel.Controls.Add(Me._enableLogCheck)
        '
        '_cancelButton
        '
        Me._cancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._cancelButton.FlatAppearance.BorderSize = 0
        Me._cancelButton.Font = New System.Drawing.Font("Trebuchet MS", 11.25!)
        Me._cancelButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._cancelButton.Location = New System.Drawing.Point(322, 10)
        Me._cancelButton.Name = "_cancelButton"
        Me._cancelButton.Size = New System.Drawing.Size(150, 46)
        Me._cancelButton.TabIndex = 123
        Me._cancelButton.Text = "BATAL"
        '
        '_applyButton
        '
        Me._applyButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._applyButton.FlatAppearance.BorderSize = 0
        Me._applyButton.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._applyButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._applyButton.Location = New System.Drawing.Point(10, 10)
        Me._applyButton.Name = "_applyButton"
        Me._applyButton.Size = New System.Drawing.Size(150, 46)
        Me._applyButton.TabIndex = 68
        Me._applyButton.Text = "SETUP"
        '
        '_saveButton
        '
        Me._saveButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._saveButton.FlatAppearance.BorderSize = 0
        Me._saveButton.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._saveButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._saveButton.Location = New System.Drawing.Point(166, 10)
        Me._saveButton.Name = "_saveButton"
        Me._saveButton.Size = New System.Drawing.Size(150, 46)
        Me._saveButton.TabIndex = 67
        Me._saveButton.Text = "SIMPAN"
        '
        '_enableLogCheck
        '
        Me._enableLogCheck.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._enableLogCheck.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._enableLogCheck.Location = New System.Drawing.Point(716, 25)
        Me._enableLogCheck.Name = "_enableLogCheck"
        Me._enableLogCheck.Size = New System.Drawing.Size(145, 29)
        Me._enableLogCheck.TabIndex = 65
        Me._enableLogCheck.Text = "Program Komunikasi"
        '
        '_filterGroup
        '
        Me._filterGroup.BackColor = System.Drawing.Color.White
        Me._filterGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me._filterGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me._filterGroup.Location = New System.Drawing.Point(446, 186)
        Me._filterGroup.Name = "_filterGroup"
        Me._filterGroup.Size = New System.Drawing.Size(400, 104)
        Me._filterGroup.TabIndex = 134
        Me._filterGroup.Text = "Grafik Short"
        Me._filterGroup.Controls.Add(Me._filterAllCheck)
        Me._filterGroup.Controls.Add(Me._filterErrorsCheck)
        Me._filterGroup.Controls.Add(Me._filterWarningsCheck)
        Me._filterGroup.Controls.Add(Me._filterInfoCheck)
        Me._filterGroup.Controls.Add(Me._filterDebugCheck)
        Me._filterGroup.Controls.Add(Me._filterTraceCheck)
        Me._filterGroup.Controls.Add(Me._filterFatalCheck)
        Me._filterGroup.Controls.Add(Me._filterCustomCheck)
        '
        '_filterAllCheck
        '
        Me._filterAllCheck.Location = New System.Drawing.Point(16, 32)
        Me._filterAllCheck.Name = "_filterAllCheck"
        Me._filterAllCheck.Size = New System.Drawing.Size(90, 27)
        Me._filterAllCheck.TabIndex = 51
        Me._filterAllCheck.Text = "IC SUM"
        '
        '_filterErrorsCheck
        '
        Me._filterErrorsCheck.Location = New System.Drawing.Point(208, 30)
        Me._filterErrorsCheck.Name = "_filterErrorsCheck"
        Me._filterErrorsCheck.Size = New System.Drawing.Size(89, 23)
        Me._filterErrorsCheck.TabIndex = 50
        Me._filterErrorsCheck.Text = "PREC"
        '
        '_filterWarningsCheck
        '
        Me._filterWarningsCheck.Location = New System.Drawing.Point(112, 32)
        Me._filterWarningsCheck.Name = "_filterWarningsCheck"
        Me._filterWarningsCheck.Size = New System.Drawing.Size(73, 23)
        Me._filterWarningsCheck.TabIndex = 49
        Me._filterWarningsCheck.Text = "TEMPERATUR"
        '
        '_filterInfoCheck
        '
        Me._filterInfoCheck.Location = New System.Drawing.Point(16, 63)
        Me._filterInfoCheck.Name = "_filterInfoCheck"
        Me._filterInfoCheck.Size = New System.Drawing.Size(89, 23)
        Me._filterInfoCheck.TabIndex = 48
        Me._filterInfoCheck.Text = "MOISTURE"
        '
        '_filterDebugCheck
        '
        Me._filterDebugCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._filterDebugCheck.Location = New System.Drawing.Point(304, 29)
        Me._filterDebugCheck.Name = "_filterDebugCheck"
        Me._filterDebugCheck.Size = New System.Drawing.Size(73, 23)
        Me._filterDebugCheck.TabIndex = 47
        Me._filterDebugCheck.Text = "KETERANGAN"
        '
        '_filterTraceCheck
        '
        Me._filterTraceCheck.Location = New System.Drawing.Point(208, 63)
        Me._filterTraceCheck.Name = "_filterTraceCheck"
        Me._filterTraceCheck.Size = New System.Drawing.Size(65, 23)
        Me._filterTraceCheck.TabIndex = 46
        Me._filterTraceCheck.Text = "IC NI"
        '
        '_filterFatalCheck
        '
        Me._filterFatalCheck.Location = New System.Drawing.Point(112, 63)
        Me._filterFatalCheck.Name = "_filterFatalCheck"
        Me._filterFatalCheck.Size = New System.Drawing.Size(81, 23)
        Me._filterFatalCheck.TabIndex = 45
        Me._filterFatalCheck.Text = "Hari"
        '
        '_filterCustomCheck
        '
        Me._filterCustomCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._filterCustomCheck.Location = New System.Drawing.Point(304, 63)
        Me._filterCustomCheck.Name = "_filterCustomCheck"
        Me._filterCustomCheck.Size = New System.Drawing.Size(73, 23)
        Me._filterCustomCheck.TabIndex = 47
        '
        '_displayGroup
        '
        Me._displayGroup.BackColor = System.Drawing.Color.White
        Me._displayGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me._displayGroup.ForeColor = System.Drawing.Color.Black
        Me._displayGroup.Location = New System.Drawing.Point(446, 40)
        Me._displayGroup.Name = "_displayGroup"
        Me._displayGroup.Size = New System.Drawing.Size(400, 138)
        Me._displayGroup.TabIndex = 133
        Me._displayGroup.Text = "CHECKBOX LOKASI"
        Me._displayGroup.Controls.Add(Me._showGridCheck)
        Me._displayGroup.Controls.Add(Me._showToolbarCheck)
        Me._displayGroup.Controls.Add(Me._showStatusCheck)
        Me._displayGroup.Controls.Add(Me._wrapTextCheck)
        Me._displayGroup.Controls.Add(Me._highlightCheck)
        Me._displayGroup.Controls.Add(Me._autoSaveCheck)
        Me._displayGroup.Controls.Add(Me._confirmCheck)
        Me._displayGroup.Controls.Add(Me._backupCheck)
        Me._displayGroup.Controls.Add(Me._exportCheck)
        Me._displayGroup.Controls.Add(Me._importCheck)
        '
        '_showGridCheck
        '
        Me._showGridCheck.FlatAppearance.BorderSize = 0
        Me._showGridCheck.Location = New System.Drawing.Point(304, 32)
        Me._showGridCheck.Name = "_showGridCheck"
        Me._showGridCheck.Size = New System.Drawing.Size(90, 27)
        Me._showGridCheck.TabIndex = 35
        Me._showGridCheck.Text = "JENIS LIMBAH"
        '
        '_showToolbarCheck
        '
        Me._showToolbarCheck.FlatAppearance.BorderSize = 0
        Me._showToolbarCheck.Location = New System.Drawing.Point(16, 63)
        Me._showToolbarCheck.Name = "_showToolbarCheck"
        Me._showToolbarCheck.Size = New System.Drawing.Size(90, 27)
        Me._showToolbarCheck.TabIndex = 43
        Me._showToolbarCheck.Text = "BUKA TUTUP"
        '
        '_showStatusCheck
        '
        Me._showStatusCheck.FlatAppearance.BorderSize = 0
        Me._showStatusCheck.Location = New System.Drawing.Point(112, 96)
        Me._showStatusCheck.Name = "_showStatusCheck"
        Me._showStatusCheck.Size = New System.Drawing.Size(90, 27)
        Me._showStatusCheck.TabIndex = 42
        Me._showStatusCheck.Text = "MISTING"
        '
        '_wrapTextCheck
        '
        Me._wrapTextCheck.FlatAppearance.BorderSize = 0
        Me._wrapTextCheck.Location = New System.Drawing.Point(112, 63)
        Me._wrapTextCheck.Name = "_wrapTextCheck"
        Me._wrapTextCheck.Size = New System.Drawing.Size(90, 27)
        Me._wrapTextCheck.TabIndex = 41
        Me._wrapTextCheck.Text = "SUARA"
        '
        '_highlightCheck
        '
        Me._highlightCheck.FlatAppearance.BorderSize = 0
        Me._highlightCheck.Location = New System.Drawing.Point(112, 32)
        Me._highlightCheck.Name = "_highlightCheck"
        Me._highlightCheck.Size = New System.Drawing.Size(90, 27)
        Me._highlightCheck.TabIndex = 40
        Me._highlightCheck.Text = "LAMPU"
        '
        '_autoSaveCheck
        '
        Me._autoSaveCheck.FlatAppearance.BorderSize = 0
        Me._autoSaveCheck.Location = New System.Drawing.Point(208, 96)
        Me._autoSaveCheck.Name = "_autoSaveCheck"
        Me._autoSaveCheck.Size = New System.Drawing.Size(90, 27)
        Me._autoSaveCheck.TabIndex = 39
        Me._autoSaveCheck.Text = "JENIS KIPAS"
        '
        '_confirmCheck
        '
        Me._confirmCheck.FlatAppearance.BorderSize = 0
        Me._confirmCheck.Location = New System.Drawing.Point(16, 96)
        Me._confirmCheck.Name = "_confirmCheck"
        Me._confirmCheck.Size = New System.Drawing.Size(90, 27)
        Me._confirmCheck.TabIndex = 38
        Me._confirmCheck.Text = "PEMANAS"
        '
        '_backupCheck
        '
        Me._backupCheck.FlatAppearance.BorderSize = 0
        Me._backupCheck.Location = New System.Drawing.Point(208, 32)
        Me._backupCheck.Name = "_backupCheck"
        Me._backupCheck.Size = New System.Drawing.Size(90, 27)
        Me._backupCheck.TabIndex = 37
        Me._backupCheck.Text = "CURTAIN"
        '
        '_exportCheck
        '
        Me._exportCheck.FlatAppearance.BorderSize = 0
        Me._exportCheck.Location = New System.Drawing.Point(208, 63)
        Me._exportCheck.Name = "_exportCheck"
        Me._exportCheck.Size = New System.Drawing.Size(90, 27)
        Me._exportCheck.TabIndex = 36
        Me._exportCheck.Text = StringTable.GetString(-1176794085)
        '
        '_importCheck
        '
        Me._importCheck.FlatAppearance.BorderSize = 0
        Me._importCheck.Location = New System.Drawing.Point(16, 32)
        Me._importCheck.Name = "_importCheck"
        Me._importCheck.Size = New System.Drawing.Size(90, 27)
        Me._importCheck.TabIndex = 34
        Me._importCheck.Text = "LAMPU"
        '
        '_advancedGroup
        '
        Me._advancedGroup.BackColor = System.Drawing.Color.White
        Me._advancedGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._advancedGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me._advancedGroup.Location = New System.Drawing.Point(446, 447)
        Me._advancedGroup.Name = "_advancedGroup"
        Me._advancedGroup.Size = New System.Drawing.Size(400, 69)
        Me._advancedGroup.TabIndex = 132
        Me._advancedGroup.Text = "Grafik Update"
        Me._advancedGroup.Controls.Add(Me._retryCheck)
        Me._advancedGroup.Controls.Add(Me._pauseCheck)
        Me._advancedGroup.Controls.Add(Me._resumeCheck)
        Me._advancedGroup.Controls.Add(Me._debugCheck)
        '
        '_retryCheck
        '
        Me._retryCheck.Location = New System.Drawing.Point(16, 28)
        Me._retryCheck.Name = "_retryCheck"
        Me._retryCheck.Size = New System.Drawing.Size(97, 20)
        Me._retryCheck.TabIndex = 70
        Me._retryCheck.Text = "Minimum"
        '
        '_pauseCheck
        '
        Me._pauseCheck.Location = New System.Drawing.Point(116, 28)
        Me._pauseCheck.Name = "_pauseCheck"
        Me._pauseCheck.Size = New System.Drawing.Size(89, 20)
        Me._pauseCheck.TabIndex = 69
        Me._pauseCheck.Text = "Maximum"
        '
        '_resumeCheck
        '
        Me._resumeCheck.Location = New System.Drawing.Point(208, 28)
        Me._resumeCheck.Name = "_resumeCheck"
        Me._resumeCheck.Size = New System.Drawing.Size(89, 20)
        Me._resumeCheck.TabIndex = 68
        Me._resumeCheck.Text = "Rata-Rata"
        '
        '_debugCheck
        '
        Me._debugCheck.Location = New System.Drawing.Point(299, 28)
        Me._debugCheck.Name = "_debugCheck"
        Me._debugCheck.Size = New System.Drawing.Size(97, 20)
        Me._debugCheck.TabIndex = 67
        Me._debugCheck.Text = "Luwet"
        Me._debugCheck.Visible = False
        '
        '_extraGroup
        '
        Me._extraGroup.BackColor = System.Drawing.Color.White
        Me._extraGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._extraGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me._extraGroup.Location = New System.Drawing.Point(446, 372)
        Me._extraGroup.Name = "_extraGroup"
        Me._extraGroup.Size = New System.Drawing.Size(400, 69)
        Me._extraGroup.TabIndex = 131
        Me._extraGroup.Text = "Send Program"
        Me._extraGroup.Controls.Add(Me._traceCheck)
        Me._extraGroup.Controls.Add(Me._warnCheck)
        Me._extraGroup.Controls.Add(Me._errorCheck)
        Me._extraGroup.Controls.Add(Me._infoCheck)
        '
        '_traceCheck
        '
        Me._traceCheck.Location = New System.Drawing.Point(16, 28)
        Me._traceCheck.Name = "_traceCheck"
        Me._traceCheck.Size = New System.Drawing.Size(89, 20)
        Me._traceCheck.TabIndex = 59
        Me._traceCheck.Text = "Milisecond"
        '
        '_warnCheck
        '
        Me._warnCheck.Location = New System.Drawing.Point(112, 28)
        Me._warnCheck.Name = "_warnCheck"
        Me._warnCheck.Size = New System.Drawing.Size(73, 20)
        Me._warnCheck.TabIndex = 58
        Me._warnCheck.Text = "Jam"
        '
        '_errorCheck
        '
        Me._errorCheck.Location = New System.Drawing.Point(192, 28)
        Me._errorCheck.Name = "_errorCheck"
        Me._errorCheck.Size = New System.Drawing.Size(89, 20)
        Me._errorCheck.TabIndex = 57
        Me._errorCheck.Text = "Sinyal"
        '
        '_infoCheck
        '
        Me._infoCheck.Location = New System.Drawing.Point(290, 28)
        Me._infoCheck.Name = "_infoCheck"
        Me._infoCheck.Size = New System.Drawing.Size(89, 20)
        Me._infoCheck.TabIndex = 57
        '
        '_cacheGroup
        '
        Me._cacheGroup.BackColor = System.Drawing.Color.White
        Me._cacheGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cacheGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cacheGroup.Location = New System.Drawing.Point(446, 296)
        Me._cacheGroup.Name = "_cacheGroup"
        Me._cacheGroup.Size = New System.Drawing.Size(400, 69)
        Me._cacheGroup.TabIndex = 130
        Me._cacheGroup.Text = "Grafik Long"
        Me._cacheGroup.Controls.Add(Me._cacheEnabledCheck)
        Me._cacheGroup.Controls.Add(Me._cacheCompressCheck)
        Me._cacheGroup.Controls.Add(Me._silentCheck)
        '
        '_cacheEnabledCheck
        '
        Me._cacheEnabledCheck.Location = New System.Drawing.Point(16, 28)
        Me._cacheEnabledCheck.Name = "_cacheEnabledCheck"
        Me._cacheEnabledCheck.Size = New System.Drawing.Size(89, 20)
        Me._cacheEnabledCheck.TabIndex = 55
        Me._cacheEnabledCheck.Text = "Hari"
        '
        '_cacheCompressCheck
        '
        Me._cacheCompressCheck.Location = New System.Drawing.Point(112, 28)
        Me._cacheCompressCheck.Name = "_cacheCompressCheck"
        Me._cacheCompressCheck.Size = New System.Drawing.Size(73, 20)
        Me._cacheCompressCheck.TabIndex = 54
        Me._cacheCompressCheck.Text = "Bulan"
        '
        '_silentCheck
        '
        Me._silentCheck.Location = New System.Drawing.Point(192, 28)
        Me._silentCheck.Name = "_silentCheck"
        Me._silentCheck.Size = New System.Drawing.Size(89, 20)
        Me._silentCheck.TabIndex = 53
        Me._silentCheck.Text = "Minggu"
        '
        '_historyGroup
        '
        Me._historyGroup.BackColor = System.Drawing.Color.White
        Me._historyGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me._historyGroup.ForeColor = System.Drawing.Color.Black
        Me._historyGroup.Location = New System.Drawing.Point(852, 260)
        Me._historyGroup.Name = "_historyGroup"
        Me._historyGroup.Size = New System.Drawing.Size(330, 225)
        Me._historyGroup.TabIndex = 136
        Me._historyGroup.Text = "INPUT ALARM"
        Me._historyGroup.Controls.Add(Me._hostTextBox)
        Me._historyGroup.Controls.Add(Me._portTextBox)
        Me._historyGroup.Controls.Add(Me._databaseTextBox)
        Me._historyGroup.Controls.Add(Me._nameTextBox)
        Me._historyGroup.Controls.Add(Me._aliasTextBox)
        Me._historyGroup.Controls.Add(Me._aliasLabel)
        Me._historyGroup.Controls.Add(Me._portLabel)
        Me._historyGroup.Controls.Add(Me._hostLabel)
        Me._historyGroup.Controls.Add(Me._nameLabel)
        Me._historyGroup.Controls.Add(Me._previewLabel)
        '
        '_hostTextBox
        '
        Me._hostTextBox.Location = New System.Drawing.Point(88, 43)
        Me._hostTextBox.Name = "_hostTextBox"
        Me._hostTextBox.Size = New System.Drawing.Size(209, 16)
        Me._hostTextBox.TabIndex = 10
        '
        '_portTextBox
        '
        Me._portTextBox.Location = New System.Drawing.Point(88, 76)
        Me._portTextBox.Name = "_portTextBox"
        Me._portTextBox.Size = New System.Drawing.Size(209, 16)
        Me._portTextBox.TabIndex = 9
        '
        '_databaseTextBox
        '
        Me._databaseTextBox.Location = New System.Drawing.Point(88, 109)
        Me._databaseTextBox.Name = "_databaseTextBox"
        Me._databaseTextBox.Size = New System.Drawing.Size(209, 16)
        Me._databaseTextBox.TabIndex = 8
        '
        '_nameTextBox
        '
        Me._nameTextBox.Location = New System.Drawing.Point(88, 142)
        Me._nameTextBox.Name = "_nameTextBox"
        Me._nameTextBox.Size = New System.Drawing.Size(209, 16)
        Me._nameTextBox.TabIndex = 7
        '
        '_aliasTextBox
        '
        Me._aliasTextBox.Location = New System.Drawing.Point(88, 175)
        Me._aliasTextBox.Name = "_aliasTextBox"
        Me._aliasTextBox.Size = New System.Drawing.Size(209, 16)
        Me._aliasTextBox.TabIndex = 6
        '
        '_aliasLabel
        '
        Me._aliasLabel.Location = New System.Drawing.Point(17, 177)
        Me._aliasLabel.Name = "_aliasLabel"
        Me._aliasLabel.Size = New System.Drawing.Size(41, 23)
        Me._aliasLabel.TabIndex = 15
        Me._aliasLabel.Text = "TOP"
        '
        '_portLabel
        '
        Me._portLabel.Location = New System.Drawing.Point(16, 78)
        Me._portLabel.Name = "_portLabel"
        Me._portLabel.Size = New System.Drawing.Size(57, 23)
        Me._portLabel.TabIndex = 14
        Me._portLabel.Text = "ALARM2"
        '
        '_hostLabel
        '
        Me._hostLabel.Location = New System.Drawing.Point(16, 45)
        Me._hostLabel.Name = "_hostLabel"
        Me._hostLabel.Size = New System.Drawing.Size(65, 23)
        Me._hostLabel.TabIndex = 13
        Me._hostLabel.Text = "BOTTOM"
        '
        '_nameLabel
        '
        Me._nameLabel.Location = New System.Drawing.Point(16, 144)
        Me._nameLabel.Name = "_nameLabel"
        Me._nameLabel.Size = New System.Drawing.Size(65, 23)
        Me._nameLabel.TabIndex = 12
        Me._nameLabel.Text = "ALARM1"
        '
        '_previewLabel
        '
        Me._previewLabel.Location = New System.Drawing.Point(17, 111)
        Me._previewLabel.Name = "_previewLabel"
        Me._previewLabel.Size = New System.Drawing.Size(57, 23)
        Me._previewLabel.TabIndex = 11
        Me._previewLabel.Text = StringTable.GetString(-1176785819)
        '
        '_loggingGroup
        '
        Me._loggingGroup.BackColor = System.Drawing.Color.White
        Me._loggingGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me._loggingGroup.ForeColor = System.Drawing.Color.Black
        Me._loggingGroup.Location = New System.Drawing.Point(852, 40)
        Me._loggingGroup.Name = "_loggingGroup"
        Me._loggingGroup.Size = New System.Drawing.Size(330, 214)
        Me._loggingGroup.TabIndex = 135
        Me._loggingGroup.Text = "NAMA LOKASI OUTPUT"
        Me._loggingGroup.Controls.Add(Me._encodingComboBox)
        Me._loggingGroup.Controls.Add(Me._levelComboBox)
        Me._loggingGroup.Controls.Add(Me._formatComboBox)
        Me._loggingGroup.Controls.Add(Me._driverComboBox)
        Me._loggingGroup.Controls.Add(Me._modeComboBox)
        Me._loggingGroup.Controls.Add(Me._browseButton)
        Me._loggingGroup.Controls.Add(Me._refreshButton)
        Me._loggingGroup.Controls.Add(Me._testButton)
        Me._loggingGroup.Controls.Add(Me._resetButton)
        Me._loggingGroup.Controls.Add(Me._sizeLabel)
        Me._loggingGroup.Controls.Add(Me._logLevelLabel)
        Me._loggingGroup.Controls.Add(Me._logPathLabel)
        Me._loggingGroup.Controls.Add(Me._timeoutLabel)
        Me._loggingGroup.Controls.Add(Me._logSizeLabel)
        '
        '_encodingComboBox
        '
        Me._encodingComboBox.Location = New System.Drawing.Point(88, 164)
        Me._encodingComboBox.Name = "_encodingComboBox"
        Me._encodingComboBox.Size = New System.Drawing.Size(137, 23)
        Me._encodingComboBox.TabIndex = 25
        '
        '_levelComboBox
        '
        Me._levelComboBox.Location = New System.Drawing.Point(88, 65)
        Me._levelComboBox.Name = "_levelComboBox"
        Me._levelComboBox.Size = New System.Drawing.Size(137, 23)
        Me._levelComboBox.TabIndex = 24
        '
        '_formatComboBox
        '
        Me._formatComboBox.Location = New System.Drawing.Point(88, 131)
        Me._formatComboBox.Name = "_formatComboBox"
        Me._formatComboBox.Size = New System.Drawing.Size(137, 23)
        Me._formatComboBox.TabIndex = 23
        '
        '_driverComboBox
        '
        Me._driverComboBox.Location = New System.Drawing.Point(88, 32)
        Me._driverComboBox.Name = "_driverComboBox"
        Me._driverComboBox.Size = New System.Drawing.Size(137, 23)
        Me._driverComboBox.TabIndex = 22
        '
        '_modeComboBox
        '
        Me._modeComboBox.Location = New System.Drawing.Point(88, 98)
        Me._modeComboBox.Name = "_modeComboBox"
        Me._modeComboBox.Size = New System.Drawing.Size(137, 23)
        Me._modeComboBox.TabIndex = 21
        '
        '_browseButton
        '
        Me._browseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._browseButton.FlatAppearance.BorderSize = 0
        Me._browseButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._browseButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._browseButton.Location = New System.Drawing.Point(243, 27)
        Me._browseButton.Name = "_browseButton"
        Me._browseButton.Size = New System.Drawing.Size(80, 29)
        Me._browseButton.TabIndex = 20
        Me._browseButton.Text = "EDIT"
        '
        '_refreshButton
        '
        Me._refreshButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._refreshButton.FlatAppearance.BorderSize = 0
        Me._refreshButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._refreshButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._refreshButton.Location = New System.Drawing.Point(243, 61)
        Me._refreshButton.Name = "_refreshButton"
        Me._refreshButton.Size = New System.Drawing.Size(80, 29)
        Me._refreshButton.TabIndex = 19
        Me._refreshButton.Text = "EDIT"
        '
        '_testButton
        '
        Me._testButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._testButton.FlatAppearance.BorderSize = 0
        Me._testButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._testButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._testButton.Location = New System.Drawing.Point(243, 126)
        Me._testButton.Name = "_testButton"
        Me._testButton.Size = New System.Drawing.Size(80, 29)
        Me._testButton.TabIndex = 18
        Me._testButton.Text = "EDIT"
        '
        '_resetButton
        '
        Me._resetButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._resetButton.FlatAppearance.BorderSize = 0
        Me._resetButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._resetButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._resetButton.Location = New System.Drawing.Point(243, 159)
        Me._resetButton.Name = "_resetButton"
        Me._resetButton.Size = New System.Drawing.Size(80, 29)
        Me._resetButton.TabIndex = 17
        Me._resetButton.Text = "EDIT"
        '
        '_sizeLabel
        '
        Me._sizeLabel.Location = New System.Drawing.Point(17, 166)
        Me._sizeLabel.Name = "_sizeLabel"
        Me._sizeLabel.Size = New System.Drawing.Size(41, 23)
        Me._sizeLabel.TabIndex = 30
        Me._sizeLabel.Text = "TOP"
        '
        '_logLevelLabel
        '
        Me._logLevelLabel.Location = New System.Drawing.Point(16, 69)
        Me._logLevelLabel.Name = "_logLevelLabel"
        Me._logLevelLabel.Size = New System.Drawing.Size(57, 23)
        Me._logLevelLabel.TabIndex = 29
        Me._logLevelLabel.Text = "ALARM2"
        '
        '_logPathLabel
        '
        Me._logPathLabel.Location = New System.Drawing.Point(16, 36)
        Me._logPathLabel.Name = "_logPathLabel"
        Me._logPathLabel.Size = New System.Drawing.Size(65, 23)
        Me._logPathLabel.TabIndex = 28
        Me._logPathLabel.Text = "BOTTOM"
        '
        '_timeoutLabel
        '
        Me._timeoutLabel.Location = New System.Drawing.Point(17, 136)
        Me._timeoutLabel.Name = "_timeoutLabel"
        Me._timeoutLabel.Size = New System.Drawing.Size(65, 23)
        Me._timeoutLabel.TabIndex = 27
        Me._timeoutLabel.Text = "ALARM1"
        '
        '_logSizeLabel
        '
        Me._logSizeLabel.Location = New System.Drawing.Point(16, 103)
        Me._logSizeLabel.Name = "_logSizeLabel"
        Me._logSizeLabel.Size = New System.Drawing.Size(57, 23)
        Me._logSizeLabel.TabIndex = 26
        Me._logSizeLabel.Text = StringTable.GetString(-1176785819)
        '
        '_optionsGroup
        '
        Me._optionsGroup.BackColor = System.Drawing.Color.White
        Me._optionsGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optionsGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optionsGroup.Location = New System.Drawing.Point(852, 491)
        Me._optionsGroup.Name = "_optionsGroup"
        Me._optionsGroup.Size = New System.Drawing.Size(330, 60)
        Me._optionsGroup.TabIndex = 137
        Me._optionsGroup.Text = "SMS ALARM"
        Me._optionsGroup.Controls.Add(Me._autoConnectCheck)
        Me._optionsGroup.Controls.Add(Me._verboseCheck)
        '
        '_autoConnectCheck
        '
        Me._autoConnectCheck.Location = New System.Drawing.Point(142, 23)
        Me._autoConnectCheck.Name = "_autoConnectCheck"
        Me._autoConnectCheck.Size = New System.Drawing.Size(181, 20)
        Me._autoConnectCheck.TabIndex = 95
        Me._autoConnectCheck.Text = "Pengirim SMS"
        '
        '_verboseCheck
        '
        Me._verboseCheck.Location = New System.Drawing.Point(16, 23)
        Me._verboseCheck.Name = "_verboseCheck"
        Me._verboseCheck.Size = New System.Drawing.Size(120, 20)
        Me._verboseCheck.TabIndex = 94
        Me._verboseCheck.Text = "Pengirim SMS"
        '
        'MainForm3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1234, 661)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "MainForm3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.Controls.Add(Me._securityGroup)
        Me.Controls.Add(Me._bottomGroup)
        Me.Controls.Add(Me._connectionGroup)
        Me.Controls.Add(Me._previewPanel)
        Me.Controls.Add(Me._filterGroup)
        Me.Controls.Add(Me._displayGroup)
        Me.Controls.Add(Me._advancedGroup)
        Me.Controls.Add(Me._extraGroup)
        Me.Controls.Add(Me._cacheGroup)
        Me.Controls.Add(Me._historyGroup)
        Me.Controls.Add(Me._loggingGroup)
        Me.Controls.Add(Me._optionsGroup)
        Me._securityGroup.ResumeLayout(False)
        Me._securityGroup.PerformLayout()
        Me._bottomGroup.ResumeLayout(False)
        Me._bottomGroup.PerformLayout()
        Me._connectionGroup.ResumeLayout(False)
        Me._previewPanel.ResumeLayout(False)
        Me._filterGroup.ResumeLayout(False)
        Me._displayGroup.ResumeLayout(False)
        Me._advancedGroup.ResumeLayout(False)
        Me._extraGroup.ResumeLayout(False)
        Me._cacheGroup.ResumeLayout(False)
        Me._historyGroup.ResumeLayout(False)
        Me._historyGroup.PerformLayout()
        Me._loggingGroup.ResumeLayout(False)
        Me._optionsGroup.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
