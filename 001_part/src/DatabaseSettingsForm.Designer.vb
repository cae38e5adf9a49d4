Partial Friend NotInheritable Class DatabaseSettingsForm
    Inherits System.Windows.Forms.Form

    Public WithEvents _autoConnectCheckBox As CheckBox
    Public WithEvents _hostTextBox As TextBox
    Public WithEvents _portTextBox As TextBox
    Public WithEvents _serverGroupBox As GroupBox
    Public WithEvents _userTextBox As TextBox
    Public WithEvents _passwordTextBox As TextBox
    Public WithEvents _databaseTextBox As TextBox
    Public WithEvents _hostLabel As Label
    Public WithEvents _portLabel As Label
    Public WithEvents _userLabel As Label
    Public WithEvents _passwordLabel As Label
    Public WithEvents _databaseLabel As Label
    Public WithEvents _encryptCheckBox As CheckBox
    Public WithEvents _trustCertCheckBox As CheckBox
    Public WithEvents _poolingCheckBox As CheckBox
    Public WithEvents _securityGroupBox As GroupBox
    Public WithEvents _optionsGroupBox As GroupBox
    Public WithEvents _timeoutCheckBox As CheckBox
    Public WithEvents _retryCheckBox As CheckBox
    Public WithEvents _compressCheckBox As CheckBox
    Public WithEvents _cacheCheckBox As CheckBox
    Public WithEvents _logCheckBox As CheckBox
    Public WithEvents _verboseCheckBox As CheckBox
    Public WithEvents _advancedGroupBox As GroupBox
    Public WithEvents _readOnlyCheckBox As CheckBox
    Public WithEvents _autoCommitCheckBox As CheckBox
    Public WithEvents _tablesGroupBox As GroupBox
    Public WithEvents _includeViewsCheckBox As CheckBox
    Public WithEvents _includeIndexesCheckBox As CheckBox
    Public WithEvents _includeKeysCheckBox As CheckBox
    Public WithEvents _includeTriggersCheckBox As CheckBox
    Public WithEvents _includeProcsCheckBox As CheckBox
    Public WithEvents _includeUsersCheckBox As CheckBox
    Public WithEvents _includeRolesCheckBox As CheckBox
    Public WithEvents _includeSchemasCheckBox As CheckBox
    Public WithEvents _includeSequencesCheckBox As CheckBox
    Public WithEvents _includeExtensionsCheckBox As CheckBox
    Public WithEvents _includeStatsCheckBox As CheckBox
    Public WithEvents _includeGrantsCheckBox As CheckBox
    Public WithEvents _includeCommentsCheckBox As CheckBox
    Public WithEvents _includeDefaultsCheckBox As CheckBox
    Public WithEvents _includeRulesCheckBox As CheckBox
    Public WithEvents _includeTypesCheckBox As CheckBox
    Public WithEvents _objectsGroupBox As GroupBox
    Public WithEvents _sourceComboBox As ComboBox
    Public WithEvents _targetComboBox As ComboBox
    Public WithEvents _formatComboBox As ComboBox
    Public WithEvents _encodingComboBox As ComboBox
    Public WithEvents _modeComboBox As ComboBox
    Public WithEvents _browseButton As Button
    Public WithEvents _connectButton As Button
    Public WithEvents _testButton As Button
    Public WithEvents _cancelButton As Button
    Public WithEvents _sourceLabel As Label
    Public WithEvents _targetLabel As Label
    Public WithEvents _formatLabel As Label
    Public WithEvents _encodingLabel As Label
    Public WithEvents _modeLabel As Label
    Public WithEvents _filterGroupBox As GroupBox

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Me._toolTip = New System.Windows.Forms.ToolTip(Me._components)
        Me._fileGroupBox = New System.Windows.Forms.GroupBox
        Me._filePathTextBox = New System.Windows.Forms.TextBox
        Me._filePathLabel = New System.Windows.Forms.Label
        Me._fileNameTextBox = New System.Windows.Forms.TextBox
        Me._fileNameLabel = New System.Windows.Forms.Label
        Me._overwriteCheckBox = New System.Windows.Forms.CheckBox
        Me._exportGroupBox = New System.Windows.Forms.GroupBox
        Me._exportCsvRadio = New System.Windows.Forms.RadioButton
        Me._exportXmlRadio = New System.Windows.Forms.RadioButton
        Me._buttonPanel = New System.Windows.Forms.Panel
        Me._exportButton = New System.Windows.Forms.Button
        Me._importButton = New System.Windows.Forms.Button
        Me._runQueryButton = New System.Windows.Forms.Button
        Me._autoConnectCheckBox = New System.Windows.Forms.CheckBox
        Me._optionsGroupBox = New System.Windows.Forms.GroupBox
        Me._timeoutCheckBox = New System.Windows.Forms.CheckBox
        Me._retryCheckBox = New System.Windows.Forms.CheckBox
        Me._compressCheckBox = New System.Windows.Forms.CheckBox
        Me._cacheCheckBox = New System.Windows.Forms.CheckBox
        Me._logCheckBox = New System.Windows.Forms.CheckBox
        Me._verboseCheckBox = New System.Windows.Forms.CheckBox
        Me._tablesGroupBox = New System.Windows.Forms.GroupBox
        Me._includeViewsCheckBox = New System.Windows.Forms.CheckBox
        Me._includeIndexesCheckBox = New System.Windows.Forms.CheckBox
        Me._includeKeysCheckBox = New System.Windows.Forms.CheckBox
        Me._includeTriggersCheckBox = New System.Windows.Forms.CheckBox
        Me._includeProcsCheckBox = New System.Windows.Forms.CheckBox
        Me._includeUsersCheckBox = New System.Windows.Forms.CheckBox
        Me._includeRolesCheckBox = New System.Windows.Forms.CheckBox
        Me._includeSchemasCheckBox = New System.Windows.Forms.CheckBox
        Me._includeSequencesCheckBox = New System.Windows.Forms.CheckBox
        Me._includeExtensionsCheckBox = New System.Windows.Forms.CheckBox
        Me._includeStatsCheckBox = New System.Windows.Forms.CheckBox
        Me._includeGrantsCheckBox = New System.Windows.Forms.CheckBox
        Me._filterGroupBox = New System.Windows.Forms.GroupBox
        Me._includeCommentsCheckBox = New System.Windows.Forms.CheckBox
        Me._includeDefaultsCheckBox = New System.Windows.Forms.CheckBox
        Me._includeRulesCheckBox = New System.Windows.Forms.CheckBox
        Me._includeTypesCheckBox = New System.Windows.Forms.CheckBox
        Me._securityGroupBox = New System.Windows.Forms.GroupBox
        Me._encryptCheckBox = New System.Windows.Forms.CheckBox
        Me._trustCertCheckBox = New System.Windows.Forms.CheckBox
        Me._poolingCheckBox = New System.Windows.Forms.CheckBox
        Me._reportGroupBox = New System.Windows.Forms.GroupBox
        Me._showReportCheckBox = New System.Windows.Forms.CheckBox
        Me._confirmCheckBox = New System.Windows.Forms.CheckBox
        Me._silentCheckBox = New System.Windows.Forms.CheckBox
        Me._serverGroupBox = New System.Windows.Forms.GroupBox
        Me._hostTextBox = New System.Windows.Forms.TextBox
        Me._portTextBox = New System.Windows.Forms.TextBox
        Me._userTextBox = New System.Windows.Forms.TextBox
        Me._passwordTextBox = New System.Windows.Forms.TextBox
        Me._databaseTextBox = New System.Windows.Forms.TextBox
        Me._databaseLabel = New System.Windows.Forms.Label
        Me._portLabel = New System.Windows.Forms.Label
        Me._hostLabel = New System.Windows.Forms.Label
        Me._passwordLabel = New System.Windows.Forms.Label
        Me._userLabel = New System.Windows.Forms.Label
        Me._objectsGroupBox = New System.Windows.Forms.GroupBox
        Me._sourceComboBox = New System.Windows.Forms.ComboBox
        Me._targetComboBox = New System.Windows.Forms.ComboBox
        Me._formatComboBox = New System.Windows.Forms.ComboBox
        Me._encodingComboBox = New System.Windows.Forms.ComboBox
        Me._modeComboBox = New System.Windows.Forms.ComboBox
        Me._browseButton = New System.Windows.Forms.Button
        Me._connectButton = New System.Windows.Forms.Button
        Me._testButton = New System.Windows.Forms.Button
        Me._cancelButton = New System.Windows.Forms.Button
        Me._sourceLabel = New System.Windows.Forms.Label
        Me._targetLabel = New System.Windows.Forms.Label
        Me._encodingLabel = New System.Windows.Forms.Label
        Me._formatLabel = New System.Windows.Forms.Label
        Me._modeLabel = New System.Windows.Forms.Label
        Me._advancedGroupBox = New System.Windows.Forms.GroupBox
        Me._readOnlyCheckBox = New System.Windows.Forms.CheckBox
        Me._autoCommitCheckBox = New System.Windows.Forms.CheckBox
        Me._logGroupBox = New System.Windows.Forms.GroupBox
        Me._logPathLabel = New System.Windows.Forms.Label
        Me._logPathTextBox = New System.Windows.Forms.TextBox
        Me._logLevelLabel = New System.Windows.Forms.Label
        Me._logLevelComboBox = New System.Windows.Forms.ComboBox
        Me._timeoutLabel = New System.Windows.Forms.Label
        Me._timeoutTextBox = New System.Windows.Forms.TextBox
        Me._retryLabel = New System.Windows.Forms.Label
        Me._limitLabel = New System.Windows.Forms.Label
        Me._limitComboBox = New System.Windows.Forms.ComboBox
        Me._priorityComboBox = New System.Windows.Forms.ComboBox
        Me._commandTextBox = New System.Windows.Forms.TextBox
        Me._applyButton = New System.Windows.Forms.Button
        Me._okButton = New System.Windows.Forms.Button
        Me._themeComboBox = New System.Windows.Forms.ComboBox
        Me._languageComboBox = New System.Windows.Forms.ComboBox
        Me._localeComboBox = New System.Windows.Forms.ComboBox
        Me._resetButton = New System.Windows.Forms.Button
        Me._versionLabel = New System.Windows.Forms.Label
        Me._hintLabel = New System.Windows.Forms.Label
        Me._noteLabel = New System.Windows.Forms.Label
        Me._footerLabel = New System.Windows.Forms.Label
        Me._queryTextBox = New System.Windows.Forms.TextBox
        Me._queryLabel = New System.Windows.Forms.Label
        Me._statusLabel = New System.Windows.Forms.Label
        Me._messageLabel = New System.Windows.Forms.Label
        Me._progressLabel = New System.Windows.Forms.Label
        Me._fileGroupBox.SuspendLayout()
        Me._exportGroupBox.SuspendLayout()
        Me._buttonPanel.SuspendLayout()
        Me._optionsGroupBox.SuspendLayout()
        Me._tablesGroupBox.SuspendLayout()
        Me._filterGroupBox.SuspendLayout()
        Me._securityGroupBox.SuspendLayout()
        Me._reportGroupBox.SuspendLayout()
        Me._serverGroupBox.SuspendLayout()
        Me._objectsGroupBox.SuspendLayout()
        Me._advancedGroupBox.SuspendLayout()
        Me._logGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        '_fileGroupBox
        '
        Me._fileGroupBox.BackColor = System.Drawing.Color.White
        Me._fileGroupBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fileGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me._fileGroupBox.Location = New System.Drawing.Point(40, 40)
        Me._fileGroupBox.Name = "_fileGroupBox"
        Me._fileGroupBox.Size = New System.Drawing.Size(400, 129)
        Me._fileGroupBox.TabIndex = 87
        Me._fileGroupBox.Text = "  Setup Database Password    "
        Me._fileGroupBox.Controls.Add(Me._filePathTextBox)
        Me._fileGroupBox.Controls.Add(Me._filePathLabel)
        Me._fileGroupBox.Controls.Add(Me._fileNameTextBox)
        Me._fileGroupBox.Controls.Add(Me._fileNameLabel)
        Me._fileGroupBox.Controls.Add(Me._overwriteCheckBox)
        '
        '_filePathTextBox
        '
        Me._filePathTextBox.Location = New System.Drawing.Point(130, 27)
        Me._filePathTextBox.Name = "_filePathTextBox"
        Me._filePathTextBox.Size = New System.Drawing.Size(233, 23)
        Me._filePathTextBox.TabIndex = 90
        '
        '_filePathLabel
        '
        Me._filePathLabel.Location = New System.Drawing.Point(32, 32)
        Me._filePathLabel.Name = "_filePathLabel"
        Me._filePathLabel.Size = New System.Drawing.Size(57, 21)
        Me._filePathLabel.TabIndex = 89
        Me._filePathLabel.Text = "USER NAME"
        '
        '_fileNameTextBox
        '
        Me._fileNameTextBox.Location = New System.Drawing.Point(130, 56)
        Me._fileNameTextBox.Name = "_fileNameTextBox"
        Me._fileNameTextBox.Size = New System.Drawing.Size(233, 23)
        Me._fileNameTextBox.TabIndex = 92
        '
        '_fileNameLabel
        '
        Me._fileNameLabel.Location = New System.Drawing.Point(32, 64)
        Me._fileNameLabel.Name = "_fileNameLabel"
        Me._fileNameLabel.Size = New System.Drawing.Size(49, 17)
        Me._fileNameLabel.TabIndex = 93
        Me._fileNameLabel.Text = "IPADDRESS"
        '
        '_overwriteCheckBox
        '
        Me._overwriteCheckBox.Location = New System.Drawing.Point(130, 92)
        Me._overwriteCheckBox.Name = "_overwriteCheckBox"
        Me._overwriteCheckBox.Size = New System.Drawing.Size(200, 20)
        Me._overwriteCheckBox.TabIndex = 59
        '
        '_exportGroupBox
        '
        Me._exportGroupBox.BackColor = System.Drawing.Color.White
        Me._exportGroupBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._exportGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me._exportGroupBox.Location = New System.Drawing.Point(40, 519)
        Me._exportGroupBox.Name = "_exportGroupBox"
        Me._exportGroupBox.Size = New System.Drawing.Size(400, 60)
        Me._exportGroupBox.TabIndex = 71
        Me._exportGroupBox.Text = "Mode Dummy"
        Me._exportGroupBox.Controls.Add(Me._exportCsvRadio)
        Me._exportGroupBox.Controls.Add(Me._exportXmlRadio)
        '
        '_exportCsvRadio
        '
        Me._exportCsvRadio.Location = New System.Drawing.Point(24, 24)
        Me._exportCsvRadio.Name = "_exportCsvRadio"
        Me._exportCsvRadio.Size = New System.Drawing.Size(80, 20)
        Me._exportCsvRadio.TabIndex = 73
        Me._exportCsvRadio.Text = "Tidak"
        '
        '_exportXmlRadio
        '
        Me._exportXmlRadio.Location = New System.Drawing.Point(111, 24)
        Me._exportXmlRadio.Name = "_exportXmlRadio"
        Me._exportXmlRadio.Size = New System.Drawing.Size(80, 20)
        Me._exportXmlRadio.TabIndex = 72
        Me._exportXmlRadio.Text = "Ya"
        '
        '_buttonPanel
        '
        Me._buttonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._buttonPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me._buttonPanel.Location = New System.Drawing.Point(0, 592)
        Me._buttonPanel.Name = "_buttonPanel"
        Me._buttonPanel.Size = New System.Drawing.Size(1234, 69)
        Me._buttonPanel.TabIndex = 92
        Me._buttonPanel.Controls.Add(Me._exportButton)
        Me._buttonPanel.Controls.Add(Me._importButton)
        Me._buttonPanel.Controls.Add(Me._runQueryButton)
        Me._buttonPanel.Controls.Add(Me._autoConnectCheckBox)
        '
        '_exportButton
        '
        Me._exportButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._exportButton.FlatAppearance.BorderSize = 0
        Me._exportButton.Font = New System.Drawing.Font("Trebuchet MS", 11.25!)
        Me._exportButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._exportButton.Location = New System.Drawing.Point(322, 10)
        Me._exportButton.Name = "_exportButton"
        Me._exportButton.Size = New System.Drawing.Size(150, 46)
        Me._exportButton.TabIndex = 123
        Me._exportButton.Text = "BATAL"
        '
        '_importButton
        '
        Me._importButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._importButton.FlatAppearance.BorderSize = 0
        Me._importButton.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._importButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._importButton.Location = New System.Drawing.Point(10, 10)
        Me._importButton.Name = "_importButton"
        Me._importButton.Size = New System.Drawing.Size(150, 46)
        Me._importButton.TabIndex = 68
        Me._importButton.Text = "SETUP"
        '
        '_runQueryButton
        '
        Me._runQueryButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._runQueryButton.FlatAppearance.BorderSize = 0
        Me._runQueryButton.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._runQueryButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._runQueryButton.Location = New System.Drawing.Point(166, 10)
        Me._runQueryButton.Name = "_runQueryButton"
        Me._runQueryButton.Size = New System.Drawing.Size(150, 46)
        Me._runQueryButton.TabIndex = 67
        Me._runQueryButton.Text = "SIMPAN"
        '
        '_autoConnectCheckBox
        '
        Me._autoConnectCheckBox.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._autoConnectCheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._autoConnectCheckBox.Location = New System.Drawing.Point(716, 25)
        Me._autoConnectCheckBox.Name = "_autoConnectCheckBox"
        Me._autoConnectCheckBox.Size = New System.Drawing.Size(145, 29)
        Me._autoConnectCheckBox.TabIndex = 65
        Me._autoConnectCheckBox.Text = "Program Komunikasi"
        '
        '_optionsGroupBox
        '
        Me._optionsGroupBox.BackColor = System.Drawing.Color.White
        Me._optionsGroupBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me._optionsGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optionsGroupBox.Location = New System.Drawing.Point(446, 186)
        Me._optionsGroupBox.Name = "_optionsGroupBox"
        Me._optionsGroupBox.Size = New System.Drawing.Size(400, 104)
        Me._optionsGroupBox.TabIndex = 134
        Me._optionsGroupBox.Text = "Grafik Short"
        Me._optionsGroupBox.Controls.Add(Me._timeoutCheckBox)
        Me._optionsGroupBox.Controls.Add(Me._retryCheckBox)
        Me._optionsGroupBox.Controls.Add(Me._compressCheckBox)
        Me._optionsGroupBox.Controls.Add(Me._cacheCheckBox)
        Me._optionsGroupBox.Controls.Add(Me._logCheckBox)
        Me._optionsGroupBox.Controls.Add(Me._verboseCheckBox)
        '
        '_timeoutCheckBox
        '
        Me._timeoutCheckBox.Location = New System.Drawing.Point(16, 32)
        Me._timeoutCheckBox.Name = "_timeoutCheckBox"
        Me._timeoutCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._timeoutCheckBox.TabIndex = 51
        Me._timeoutCheckBox.Text = "IC SUM"
        '
        '_retryCheckBox
        '
        Me._retryCheckBox.Location = New System.Drawing.Point(208, 30)
        Me._retryCheckBox.Name = "_retryCheckBox"
        Me._retryCheckBox.Size = New System.Drawing.Size(89, 23)
        Me._retryCheckBox.TabIndex = 50
        Me._retryCheckBox.Text = "PREC"
        '
        '_compressCheckBox
        '
        Me._compressCheckBox.Location = New System.Drawing.Point(112, 32)
        Me._compressCheckBox.Name = "_compressCheckBox"
        Me._compressCheckBox.Size = New System.Drawing.Size(73, 23)
        Me._compressCheckBox.TabIndex = 49
        Me._compressCheckBox.Text = "TEMPERATUR"
        '
        '_cacheCheckBox
        '
        Me._cacheCheckBox.Location = New System.Drawing.Point(16, 63)
        Me._cacheCheckBox.Name = "_cacheCheckBox"
        Me._cacheCheckBox.Size = New System.Drawing.Size(89, 23)
        Me._cacheCheckBox.TabIndex = 48
        Me._cacheCheckBox.Text = "MOISTURE"
        '
        '_logCheckBox
        '
        Me._logCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._logCheckBox.Location = New System.Drawing.Point(304, 29)
        Me._logCheckBox.Name = "_logCheckBox"
        Me._logCheckBox.Size = New System.Drawing.Size(73, 23)
        Me._logCheckBox.TabIndex = 47
        Me._logCheckBox.Text = "KETERANGAN"
        '
        '_verboseCheckBox
        '
        Me._verboseCheckBox.Location = New System.Drawing.Point(208, 63)
        Me._verboseCheckBox.Name = "_verboseCheckBox"
        Me._verboseCheckBox.Size = New System.Drawing.Size(65, 23)
        Me._verboseCheckBox.TabIndex = 46
        Me._verboseCheckBox.Text = "IC NI"
        '
        '_tablesGroupBox
        '
        Me._tablesGroupBox.BackColor = System.Drawing.Color.White
        Me._tablesGroupBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me._tablesGroupBox.ForeColor = System.Drawing.Color.Black
        Me._tablesGroupBox.Location = New System.Drawing.Point(446, 40)
        Me._tablesGroupBox.Name = "_tablesGroupBox"
        Me._tablesGroupBox.Size = New System.Drawing.Size(400, 138)
        Me._tablesGroupBox.TabIndex = 133
        Me._tablesGroupBox.Text = "CHECKBOX LOKASI"
        Me._tablesGroupBox.Controls.Add(Me._includeViewsCheckBox)
        Me._tablesGroupBox.Controls.Add(Me._includeIndexesCheckBox)
        Me._tablesGroupBox.Controls.Add(Me._includeKeysCheckBox)
        Me._tablesGroupBox.Controls.Add(Me._includeTriggersCheckBox)
        Me._tablesGroupBox.Controls.Add(Me._includeProcsCheckBox)
        Me._tablesGroupBox.Controls.Add(Me._includeUsersCheckBox)
        Me._tablesGroupBox.Controls.Add(Me._includeRolesCheckBox)
        Me._tablesGroupBox.Controls.Add(Me._includeSchemasCheckBox)
        Me._tablesGroupBox.Controls.Add(Me._includeSequencesCheckBox)
        Me._tablesGroupBox.Controls.Add(Me._includeExtensionsCheckBox)
        Me._tablesGroupBox.Controls.Add(Me._includeStatsCheckBox)
        Me._tablesGroupBox.Controls.Add(Me._includeGrantsCheckBox)
        '
        '_includeViewsCheckBox
        '
        Me._includeViewsCheckBox.FlatAppearance.BorderSize = 0
        Me._includeViewsCheckBox.Location = New System.Drawing.Point(304, 32)
        Me._includeViewsCheckBox.Name = "_includeViewsCheckBox"
        Me._includeViewsCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._includeViewsCheckBox.TabIndex = 35
        Me._includeViewsCheckBox.Text = "JENIS LIMBAH"
        '
        '_includeIndexesCheckBox
        '
        Me._includeIndexesCheckBox.FlatAppearance.BorderSize = 0
        Me._includeIndexesCheckBox.Location = New System.Drawing.Point(16, 63)
        Me._includeIndexesCheckBox.Name = "_includeIndexesCheckBox"
        Me._includeIndexesCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._includeIndexesCheckBox.TabIndex = 43
        Me._includeIndexesCheckBox.Text = "BUKA TUTUP"
        '
        '_includeKeysCheckBox
        '
        Me._includeKeysCheckBox.FlatAppearance.BorderSize = 0
        Me._includeKeysCheckBox.Location = New System.Drawing.Point(112, 96)
        Me._includeKeysCheckBox.Name = "_includeKeysCheckBox"
        Me._includeKeysCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._includeKeysCheckBox.TabIndex = 42
        Me._includeKeysCheckBox.Text = "MISTING"
        '
        '_includeTriggersCheckBox
        '
        Me._includeTriggersCheckBox.FlatAppearance.BorderSize = 0
        Me._includeTriggersCheckBox.Location = New System.Drawing.Point(112, 63)
        Me._includeTriggersCheckBox.Name = "_includeTriggersCheckBox"
        Me._includeTriggersCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._includeTriggersCheckBox.TabIndex = 41
        Me._includeTriggersCheckBox.Text = "SUARA"
        '
        '_includeProcsCheckBox
        '
        Me._includeProcsCheckBox.FlatAppearance.BorderSize = 0
        Me._includeProcsCheckBox.Location = New System.Drawing.Point(112, 32)
        Me._includeProcsCheckBox.Name = "_includeProcsCheckBox"
        Me._includeProcsCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._includeProcsCheckBox.TabIndex = 40
        Me._includeProcsCheckBox.Text = "LAMPU"
        '
        '_includeUsersCheckBox
        '
        Me._includeUsersCheckBox.FlatAppearance.BorderSize = 0
        Me._includeUsersCheckBox.Location = New System.Drawing.Point(208, 96)
        Me._includeUsersCheckBox.Name = "_includeUsersCheckBox"
        Me._includeUsersCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._includeUsersCheckBox.TabIndex = 39
        Me._includeUsersCheckBox.Text = "JENIS KIPAS"
        '
        '_includeRolesCheckBox
        '
        Me._includeRolesCheckBox.FlatAppearance.BorderSize = 0
        Me._includeRolesCheckBox.Location = New System.Drawing.Point(16, 96)
        Me._includeRolesCheckBox.Name = "_includeRolesCheckBox"
        Me._includeRolesCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._includeRolesCheckBox.TabIndex = 38
        Me._includeRolesCheckBox.Text = "PEMANAS"
        '
        '_includeSchemasCheckBox
        '
        Me._includeSchemasCheckBox.FlatAppearance.BorderSize = 0
        Me._includeSchemasCheckBox.Location = New System.Drawing.Point(208, 32)
        Me._includeSchemasCheckBox.Name = "_includeSchemasCheckBox"
        Me._includeSchemasCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._includeSchemasCheckBox.TabIndex = 37
        Me._includeSchemasCheckBox.Text = "CURTAIN"
        '
        '_includeSequencesCheckBox
        '
        Me._includeSequencesCheckBox.FlatAppearance.BorderSize = 0
        Me._includeSequencesCheckBox.Location = New System.Drawing.Point(208, 63)
        Me._includeSequencesCheckBox.Name = "_includeSequencesCheckBox"
        Me._includeSequencesCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._includeSequencesCheckBox.TabIndex = 36
        Me._includeSequencesCheckBox.Text = StringTable.GetString(-1176794085)
        '
        '_includeExtensionsCheckBox
        '
        Me._includeExtensionsCheckBox.FlatAppearance.BorderSize = 0
        Me._includeExtensionsCheckBox.Location = New System.Drawing.Point(16, 32)
        Me._includeExtensionsCheckBox.Name = "_includeExtensionsCheckBox"
        Me._includeExtensionsCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._includeExtensionsCheckBox.TabIndex = 34
        Me._includeExtensionsCheckBox.Text = "LAMPU"
        '
        '_includeStatsCheckBox
        '
        Me._includeStatsCheckBox.FlatAppearance.BorderSize = 0
        Me._includeStatsCheckBox.Location = New System.Drawing.Point(304, 63)
        Me._includeStatsCheckBox.Name = "_includeStatsCheckBox"
        Me._includeStatsCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._includeStatsCheckBox.TabIndex = 33
        Me._includeStatsCheckBox.Text = StringTable.GetString(-1176793646)
        '
        '_includeGrantsCheckBox
        '
        Me._includeGrantsCheckBox.FlatAppearance.BorderSize = 0
        Me._includeGrantsCheckBox.Location = New System.Drawing.Point(304, 96)
        Me._includeGrantsCheckBox.Name = "_includeGrantsCheckBox"
        Me._includeGrantsCheckBox.Size = New System.Drawing.Size(90, 27)
        Me._includeGrantsCheckBox.TabIndex = 32
        Me._includeGrantsCheckBox.Text = "LIMBAH"
        '
        '_filterGroupBox
        '
        Me._filterGroupBox.BackColor = System.Drawing.Color.White
        Me._filterGroupBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._filterGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me._filterGroupBox.Location = New System.Drawing.Point(446, 447)
        Me._filterGroupBox.Name = "_filterGroupBox"
        Me._filterGroupBox.Size = New System.Drawing.Size(400, 69)
        Me._filterGroupBox.TabIndex = 132
        Me._filterGroupBox.Text = "Grafik Update"
        Me._filterGroupBox.Controls.Add(Me._includeCommentsCheckBox)
        Me._filterGroupBox.Controls.Add(Me._includeDefaultsCheckBox)
        Me._filterGroupBox.Controls.Add(Me._includeRulesCheckBox)
        Me._filterGroupBox.Controls.Add(Me._includeTypesCheckBox)
        '
        '_includeCommentsCheckBox
        '
        Me._includeCommentsCheckBox.Location = New System.Drawing.Point(16, 28)
        Me._includeCommentsCheckBox.Name = "_includeCommentsCheckBox"
        Me._includeCommentsCheckBox.Size = New System.Drawing.Size(97, 20)
        Me._includeCommentsCheckBox.TabIndex = 70
        Me._includeCommentsCheckBox.Text = "Minimum"
        '
        '_includeDefaultsCheckBox
        '
        Me._includeDefaultsCheckBox.Location = New System.Drawing.Point(116, 28)
        Me._includeDefaultsCheckBox.Name = "_includeDefaultsCheckBox"
        Me._includeDefaultsCheckBox.Size = New System.Drawing.Size(89, 20)
        Me._includeDefaultsCheckBox.TabIndex = 69
        Me._includeDefaultsCheckBox.Text = "Maximum"
        '
        '_includeRulesCheckBox
        '
        Me._includeRulesCheckBox.Location = New System.Drawing.Point(208, 28)
        Me._includeRulesCheckBox.Name = "_includeRulesCheckBox"
        Me._includeRulesCheckBox.Size = New System.Drawing.Size(89, 20)
        Me._includeRulesCheckBox.TabIndex = 68
        Me._includeRulesCheckBox.Text = "Rata-Rata"
        '
        '_includeTypesCheckBox
        '
        Me._includeTypesCheckBox.Location = New System.Drawing.Point(299, 28)
        Me._includeTypesCheckBox.Name = "_includeTypesCheckBox"
        Me._includeTypesCheckBox.Size = New System.Drawing.Size(97, 20)
        Me._includeTypesCheckBox.TabIndex = 67
        Me._includeTypesCheckBox.Text = "Luwet"
        Me._includeTypesCheckBox.Visible = False
        '
        '_securityGroupBox
        '
        Me._securityGroupBox.BackColor = System.Drawing.Color.White
        Me._securityGroupBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._securityGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me._securityGroupBox.Location = New System.Drawing.Point(446, 372)
        Me._securityGroupBox.Name = "_securityGroupBox"
        Me._securityGroupBox.Size = New System.Drawing.Size(400, 69)
        Me._securityGroupBox.TabIndex = 131
        Me._securityGroupBox.Text = "Send Program"
        Me._securityGroupBox.Controls.Add(Me._encryptCheckBox)
        Me._securityGroupBox.Controls.Add(Me._trustCertCheckBox)
        Me._securityGroupBox.Controls.Add(Me._poolingCheckBox)
        '
        '_encryptCheckBox
        '
        Me._encryptCheckBox.Location = New System.Drawing.Point(16, 28)
        Me._encryptCheckBox.Name = "_encryptCheckBox"
        Me._encryptCheckBox.Size = New System.Drawing.Size(89, 20)
        Me._encryptCheckBox.TabIndex = 59
        Me._encryptCheckBox.Text = "Milisecond"
        '
        '_trustCertCheckBox
        '
        Me._trustCertCheckBox.Location = New System.Drawing.Point(112, 28)
        Me._trustCertCheckBox.Name = "_trustCertCheckBox"
        Me._trustCertCheckBox.Size = New System.Drawing.Size(73, 20)
        Me._trustCertCheckBox.TabIndex = 58
        Me._trustCertCheckBox.Text = "Jam"
        '
        '_poolingCheckBox
        '
        Me._poolingCheckBox.Location = New System.Drawing.Point(192, 28)
        Me._poolingCheckBox.Name = "_poolingCheckBox"
        Me._poolingCheckBox.Size = New System.Drawing.Size(89, 20)
        Me._poolingCheckBox.TabIndex = 57
        Me._poolingCheckBox.Text = "Sinyal"
        '
        '_reportGroupBox
        '
        Me._reportGroupBox.BackColor = System.Drawing.Color.White
        Me._reportGroupBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._reportGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me._reportGroupBox.Location = New System.Drawing.Point(446, 296)
        Me._reportGroupBox.Name = "_reportGroupBox"
        Me._reportGroupBox.Size = New System.Drawing.Size(400, 69)
        Me._reportGroupBox.TabIndex = 130
        Me._reportGroupBox.Text = "Grafik Long"
        Me._reportGroupBox.Controls.Add(Me._showReportCheckBox)
        Me._reportGroupBox.Controls.Add(Me._confirmCheckBox)
        Me._reportGroupBox.Controls.Add(Me._silentCheckBox)
        '
        '_showReportCheckBox
        '
        Me._showReportCheckBox.Location = New System.Drawing.Point(16, 28)
        Me._showReportCheckBox.Name = "_showReportCheckBox"
        Me._showReportCheckBox.Size = New System.Drawing.Size(89, 20)
        Me._showReportCheckBox.TabIndex = 55
        Me._showReportCheckBox.Text = "Hari"
        '
        '_confirmCheckBox
        '
        Me._confirmCheckBox.Location = New System.Drawing.Point(112, 28)
        Me._confirmCheckBox.Name = "_confirmCheckBox"
        Me._confirmCheckBox.Size = New System.Drawing.Size(73, 20)
        Me._confirmCheckBox.TabIndex = 54
        Me._confirmCheckBox.Text = "Bulan"
        '
        '_silentCheckBox
        '
        Me._silentCheckBox.Location = New System.Drawing.Point(192, 28)
        Me._silentCheckBox.Name = "_silentCheckBox"
        Me._silentCheckBox.Size = New System.Drawing.Size(89, 20)
        Me._silentCheckBox.TabIndex = 53
        Me._silentCheckBox.Text = "Minggu"
        '
        '_serverGroupBox
        '
        Me._serverGroupBox.BackColor = System.Drawing.Color.White
        Me._serverGroupBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me._serverGroupBox.ForeColor = System.Drawing.Color.Black
        Me._serverGroupBox.Location = New System.Drawing.Point(852, 260)
        Me._serverGroupBox.Name = "_serverGroupBox"
        Me._serverGroupBox.Size = New System.Drawing.Size(330, 225)
        Me._serverGroupBox.TabIndex = 136
        Me._serverGroupBox.Text = "INPUT ALARM"
        Me._serverGroupBox.Controls.Add(Me._hostTextBox)
        Me._serverGroupBox.Controls.Add(Me._portTextBox)
        Me._serverGroupBox.Controls.Add(Me._userTextBox)
        Me._serverGroupBox.Controls.Add(Me._passwordTextBox)
        Me._serverGroupBox.Controls.Add(Me._databaseTextBox)
        Me._serverGroupBox.Controls.Add(Me._databaseLabel)
        Me._serverGroupBox.Controls.Add(Me._portLabel)
        Me._serverGroupBox.Controls.Add(Me._hostLabel)
        Me._serverGroupBox.Controls.Add(Me._passwordLabel)
        Me._serverGroupBox.Controls.Add(Me._userLabel)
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
        '_userTextBox
        '
        Me._userTextBox.Location = New System.Drawing.Point(88, 109)
        Me._userTextBox.Name = "_userTextBox"
        Me._userTextBox.Size = New System.Drawing.Size(209, 16)
        Me._userTextBox.TabIndex = 8
        '
        '_passwordTextBox
        '
        Me._passwordTextBox.Location = New System.Drawing.Point(88, 142)
        Me._passwordTextBox.Name = "_passwordTextBox"
        Me._passwordTextBox.Size = New System.Drawing.Size(209, 16)
        Me._passwordTextBox.TabIndex = 7
        '
        '_databaseTextBox
        '
        Me._databaseTextBox.Location = New System.Drawing.Point(88, 175)
        Me._databaseTextBox.Name = "_databaseTextBox"
        Me._databaseTextBox.Size = New System.Drawing.Size(209, 16)
        Me._databaseTextBox.TabIndex = 6
        '
        '_databaseLabel
        '
        Me._databaseLabel.Location = New System.Drawing.Point(17, 177)
        Me._databaseLabel.Name = "_databaseLabel"
        Me._databaseLabel.Size = New System.Drawing.Size(41, 23)
        Me._databaseLabel.TabIndex = 15
        Me._databaseLabel.Text = "TOP"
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
        '_passwordLabel
        '
        Me._passwordLabel.Location = New System.Drawing.Point(16, 144)
        Me._passwordLabel.Name = "_passwordLabel"
        Me._passwordLabel.Size = New System.Drawing.Size(65, 23)
        Me._passwordLabel.TabIndex = 12
        Me._passwordLabel.Text = "ALARM1"
        '
        '_userLabel
        '
        Me._userLabel.Location = New System.Drawing.Point(17, 111)
        Me._userLabel.Name = "_userLabel"
        Me._userLabel.Size = New System.Drawing.Size(57, 23)
        Me._userLabel.TabIndex = 11
        Me._userLabel.Text = StringTable.GetString(-1176785819)
        '
        '_objectsGroupBox
        '
        Me._objectsGroupBox.BackColor = System.Drawing.Color.White
        Me._objectsGroupBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me._objectsGroupBox.ForeColor = System.Drawing.Color.Black
        Me._objectsGroupBox.Location = New System.Drawing.Point(852, 40)
        Me._objectsGroupBox.Name = "_objectsGroupBox"
        Me._objectsGroupBox.Size = New System.Drawing.Size(330, 214)
        Me._objectsGroupBox.TabIndex = 135
        Me._objectsGroupBox.Text = "NAMA LOKASI OUTPUT"
        Me._objectsGroupBox.Controls.Add(Me._sourceComboBox)
        Me._objectsGroupBox.Controls.Add(Me._targetComboBox)
        Me._objectsGroupBox.Controls.Add(Me._formatComboBox)
        Me._objectsGroupBox.Controls.Add(Me._encodingComboBox)
        Me._objectsGroupBox.Controls.Add(Me._modeComboBox)
        Me._objectsGroupBox.Controls.Add(Me._browseButton)
        Me._objectsGroupBox.Controls.Add(Me._connectButton)
        Me._objectsGroupBox.Controls.Add(Me._testButton)
        Me._objectsGroupBox.Controls.Add(Me._cancelButton)
        Me._objectsGroupBox.Controls.Add(Me._sourceLabel)
        Me._objectsGroupBox.Controls.Add(Me._targetLabel)
        Me._objectsGroupBox.Controls.Add(Me._encodingLabel)
        Me._objectsGroupBox.Controls.Add(Me._formatLabel)
        Me._objectsGroupBox.Controls.Add(Me._modeLabel)
        '
        '_sourceComboBox
        '
        Me._sourceComboBox.Location = New System.Drawing.Point(88, 164)
        Me._sourceComboBox.Name = "_sourceComboBox"
        Me._sourceComboBox.Size = New System.Drawing.Size(137, 23)
        Me._sourceComboBox.TabIndex = 25
        '
        '_targetComboBox
        '
        Me._targetComboBox.Location = New System.Drawing.Point(88, 65)
        Me._targetComboBox.Name = "_targetComboBox"
        Me._targetComboBox.Size = New System.Drawing.Size(137, 23)
        Me._targetComboBox.TabIndex = 24
        '
        '_formatComboBox
        '
        Me._formatComboBox.Location = New System.Drawing.Point(88, 131)
        Me._formatComboBox.Name = "_formatComboBox"
        Me._formatComboBox.Size = New System.Drawing.Size(137, 23)
        Me._formatComboBox.TabIndex = 23
        '
        '_encodingComboBox
        '
        Me._encodingComboBox.Location = New System.Drawing.Point(88, 32)
        Me._encodingComboBox.Name = "_encodingComboBox"
        Me._encodingComboBox.Size = New System.Drawing.Size(137, 23)
        Me._encodingComboBox.TabIndex = 22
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
        '_connectButton
        '
        Me._connectButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._connectButton.FlatAppearance.BorderSize = 0
        Me._connectButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._connectButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._connectButton.Location = New System.Drawing.Point(243, 61)
        Me._connectButton.Name = "_connectButton"
        Me._connectButton.Size = New System.Drawing.Size(80, 29)
        Me._connectButton.TabIndex = 19
        Me._connectButton.Text = "EDIT"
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
        '_cancelButton
        '
        Me._cancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._cancelButton.FlatAppearance.BorderSize = 0
        Me._cancelButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cancelButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._cancelButton.Location = New System.Drawing.Point(243, 159)
        Me._cancelButton.Name = "_cancelButton"
        Me._cancelButton.Size = New System.Drawing.Size(80, 29)
        Me._cancelButton.TabIndex = 17
        Me._cancelButton.Text = "EDIT"
        '
        '_sourceLabel
        '
        Me._sourceLabel.Location = New System.Drawing.Point(17, 166)
        Me._sourceLabel.Name = "_sourceLabel"
        Me._sourceLabel.Size = New System.Drawing.Size(41, 23)
        Me._sourceLabel.TabIndex = 30
        Me._sourceLabel.Text = "TOP"
        '
        '_targetLabel
        '
        Me._targetLabel.Location = New System.Drawing.Point(16, 69)
        Me._targetLabel.Name = "_targetLabel"
        Me._targetLabel.Size = New System.Drawing.Size(57, 23)
        Me._targetLabel.TabIndex = 29
        Me._targetLabel.Text = "ALARM2"
        '
        '_encodingLabel
        '
        Me._encodingLabel.Location = New System.Drawing.Point(16, 36)
        Me._encodingLabel.Name = "_encodingLabel"
        Me._encodingLabel.Size = New System.Drawing.Size(65, 23)
        Me._encodingLabel.TabIndex = 28
        Me._encodingLabel.Text = "BOTTOM"
        '
        '_formatLabel
        '
        Me._formatLabel.Location = New System.Drawing.Point(17, 136)
        Me._formatLabel.Name = "_formatLabel"
        Me._formatLabel.Size = New System.Drawing.Size(65, 23)
        Me._formatLabel.TabIndex = 27
        Me._formatLabel.Text = "ALARM1"
        '
        '_modeLabel
        '
        Me._modeLabel.Location = New System.Drawing.Point(16, 103)
        Me._modeLabel.Name = "_modeLabel"
        Me._modeLabel.Size = New System.Drawing.Size(57, 23)
        Me._modeLabel.TabIndex = 26
        Me._modeLabel.Text = StringTable.GetString(-1176785819)
        '
        '_advancedGroupBox
        '
        Me._advancedGroupBox.BackColor = System.Drawing.Color.White
        Me._advancedGroupBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._advancedGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me._advancedGroupBox.Location = New System.Drawing.Point(852, 491)
        Me._advancedGroupBox.Name = "_advancedGroupBox"
        Me._advancedGroupBox.Size = New System.Drawing.Size(330, 60)
        Me._advancedGroupBox.TabIndex = 137
        Me._advancedGroupBox.Text = "SMS ALARM"
        Me._advancedGroupBox.Controls.Add(Me._readOnlyCheckBox)
        Me._advancedGroupBox.Controls.Add(Me._autoCommitCheckBox)
        '
        '_readOnlyCheckBox
        '
        Me._readOnlyCheckBox.Location = New System.Drawing.Point(142, 23)
        Me._readOnlyCheckBox.Name = "_readOnlyCheckBox"
        Me._readOnlyCheckBox.Size = New System.Drawing.Size(181, 20)
        Me._readOnlyCheckBox.TabIndex = 95
        Me._readOnlyCheckBox.Text = "Pengirim SMS"
        '
        '_autoCommitCheckBox
        '
        Me._autoCommitCheckBox.Location = New System.Drawing.Point(16, 23)
        Me._autoCommitCheckBox.Name = "_autoCommitCheckBox"
        Me._autoCommitCheckBox.Size = New System.Drawing.Size(120, 20)
        Me._autoCommitCheckBox.TabIndex = 94
        Me._autoCommitCheckBox.Text = "Pengirim SMS"
        '
        '_logGroupBox
        '
        Me._logGroupBox.BackColor = System.Drawing.Color.White
        Me._logGroupBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._logGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me._logGroupBox.Location = New System.Drawing.Point(40, 175)
        Me._logGroupBox.Name = "_logGroupBox"
        Me._logGroupBox.Size = New System.Drawing.Size(400, 338)
        Me._logGroupBox.TabIndex = 129
        Me._logGroupBox.Text = "LOKASI DAN OUTPUT MONITORING"
        Me._logGroupBox.Controls.Add(Me._logPathLabel)
        Me._logGroupBox.Controls.Add(Me._logPathTextBox)
        Me._logGroupBox.Controls.Add(Me._logLevelLabel)
        Me._logGroupBox.Controls.Add(Me._logLevelComboBox)
        Me._logGroupBox.Controls.Add(Me._timeoutLabel)
        Me._logGroupBox.Controls.Add(Me._timeoutTextBox)
        Me._logGroupBox.Controls.Add(Me._retryLabel)
        Me._logGroupBox.Controls.Add(Me._limitLabel)
        Me._logGroupBox.Controls.Add(Me._limitComboBox)
        Me._logGroupBox.Controls.Add(Me._priorityComboBox)
        Me._logGroupBox.Controls.Add(Me._commandTextBox)
        Me._logGroupBox.Controls.Add(Me._applyButton)
        Me._logGroupBox.Controls.Add(Me._okButton)
        Me._logGroupBox.Controls.Add(Me._themeComboBox)
        Me._logGroupBox.Controls.Add(Me._languageComboBox)
        Me._logGroupBox.Controls.Add(Me._localeComboBox)
        Me._logGroupBox.Controls.Add(Me._resetButton)
        Me._logGroupBox.Controls.Add(Me._versionLabel)
        Me._logGroupBox.Controls.Add(Me._hintLabel)
        Me._logGroupBox.Controls.Add(Me._noteLabel)
        Me._logGroupBox.Controls.Add(Me._footerLabel)
        '
        '_logPathLabel
        '
        Me._logPathLabel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._logPathLabel.Location = New System.Drawing.Point(16, 97)
        Me._logPathLabel.Name = "_logPathLabel"
        Me._logPathLabel.Size = New System.Drawing.Size(104, 20)
        Me._logPathLabel.TabIndex = 142
        Me._logPathLabel.Text = "Nama Lokasi"
        '
        '_logPathTextBox
        '
        Me._logPathTextBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._logPathTextBox.Location = New System.Drawing.Point(130, 95)
        Me._logPathTextBox.Name = "_logPathTextBox"
        Me._logPathTextBox.Size = New System.Drawing.Size(225, 23)
        Me._logPathTextBox.TabIndex = 141
        '
        '_logLevelLabel
        '
        Me._logLevelLabel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._logLevelLabel.Location = New System.Drawing.Point(16, 168)
        Me._logLevelLabel.Name = "_logLevelLabel"
        Me._logLevelLabel.Size = New System.Drawing.Size(104, 20)
        Me._logLevelLabel.TabIndex = 20
        Me._logLevelLabel.Text = "Jenis Input"
        '
        '_logLevelComboBox
        '
        Me._logLevelComboBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._logLevelComboBox.Location = New System.Drawing.Point(130, 164)
        Me._logLevelComboBox.Name = "_logLevelComboBox"
        Me._logLevelComboBox.Size = New System.Drawing.Size(137, 23)
        Me._logLevelComboBox.TabIndex = 19
        '
        '_timeoutLabel
        '
        Me._timeoutLabel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._timeoutLabel.Location = New System.Drawing.Point(16, 234)
        Me._timeoutLabel.Name = "_timeoutLabel"
        Me._timeoutLabel.Size = New System.Drawing.Size(57, 20)
        Me._timeoutLabel.TabIndex = 18
        Me._timeoutLabel.Text = "Default"
        '
        '_timeoutTextBox
        '
        Me._timeoutTextBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._timeoutTextBox.Location = New System.Drawing.Point(130, 230)
        Me._timeoutTextBox.Name = "_timeoutTextBox"
        Me._timeoutTextBox.Size = New System.Drawing.Size(225, 23)
        Me._timeoutTextBox.TabIndex = 17
        '
        '_retryLabel
        '
        Me._retryLabel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._retryLabel.Location = New System.Drawing.Point(16, 202)
        Me._retryLabel.Name = "_retryLabel"
        Me._retryLabel.Size = New System.Drawing.Size(57, 20)
        Me._retryLabel.TabIndex = 16
        Me._retryLabel.Text = "Min Temp"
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
        '_limitComboBox
        '
        Me._limitComboBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._limitComboBox.Location = New System.Drawing.Point(130, 131)
        Me._limitComboBox.Name = "_limitComboBox"
        Me._limitComboBox.Size = New System.Drawing.Size(137, 23)
        Me._limitComboBox.TabIndex = 14
        '
        '_priorityComboBox
        '
        Me._priorityComboBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._priorityComboBox.Location = New System.Drawing.Point(130, 197)
        Me._priorityComboBox.Name = "_priorityComboBox"
        Me._priorityComboBox.Size = New System.Drawing.Size(137, 23)
        Me._priorityComboBox.TabIndex = 13
        '
        '_commandTextBox
        '
        Me._commandTextBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._commandTextBox.Location = New System.Drawing.Point(130, 263)
        Me._commandTextBox.Name = "_commandTextBox"
        Me._commandTextBox.Size = New System.Drawing.Size(225, 23)
        Me._commandTextBox.TabIndex = 7
        '
        '_applyButton
        '
        Me._applyButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._applyButton.FlatAppearance.BorderSize = 0
        Me._applyButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._applyButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._applyButton.Location = New System.Drawing.Point(305, 62)
        Me._applyButton.Name = "_applyButton"
        Me._applyButton.Size = New System.Drawing.Size(80, 29)
        Me._applyButton.TabIndex = 6
        Me._applyButton.Text = "EDIT"
        '
        '_okButton
        '
        Me._okButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._okButton.FlatAppearance.BorderSize = 0
        Me._okButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._okButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._okButton.Location = New System.Drawing.Point(305, 296)
        Me._okButton.Name = "_okButton"
        Me._okButton.Size = New System.Drawing.Size(80, 29)
        Me._okButton.TabIndex = 5
        Me._okButton.Text = "EDIT"
        '
        '_themeComboBox
        '
        Me._themeComboBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._themeComboBox.Location = New System.Drawing.Point(115, 29)
        Me._themeComboBox.Name = "_themeComboBox"
        Me._themeComboBox.Size = New System.Drawing.Size(175, 23)
        Me._themeComboBox.TabIndex = 4
        '
        '_languageComboBox
        '
        Me._languageComboBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._languageComboBox.Location = New System.Drawing.Point(115, 62)
        Me._languageComboBox.Name = "_languageComboBox"
        Me._languageComboBox.Size = New System.Drawing.Size(175, 23)
        Me._languageComboBox.TabIndex = 3
        '
        '_localeComboBox
        '
        Me._localeComboBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._localeComboBox.Location = New System.Drawing.Point(115, 296)
        Me._localeComboBox.Name = "_localeComboBox"
        Me._localeComboBox.Size = New System.Drawing.Size(175, 23)
        Me._localeComboBox.TabIndex = 2
        '
        '_resetButton
        '
        Me._resetButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._resetButton.FlatAppearance.BorderSize = 0
        Me._resetButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._resetButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._resetButton.Location = New System.Drawing.Point(305, 29)
        Me._resetButton.Name = "_resetButton"
        Me._resetButton.Size = New System.Drawing.Size(80, 29)
        Me._resetButton.TabIndex = 1
        Me._resetButton.Text = "EDIT"
        '
        '_versionLabel
        '
        Me._versionLabel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._versionLabel.Location = New System.Drawing.Point(16, 268)
        Me._versionLabel.Name = "_versionLabel"
        Me._versionLabel.Size = New System.Drawing.Size(57, 20)
        Me._versionLabel.TabIndex = 11
        Me._versionLabel.Text = "Password"
        '
        '_hintLabel
        '
        Me._hintLabel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._hintLabel.Location = New System.Drawing.Point(16, 301)
        Me._hintLabel.Name = "_hintLabel"
        Me._hintLabel.Size = New System.Drawing.Size(57, 20)
        Me._hintLabel.TabIndex = 10
        Me._hintLabel.Text = "UserName"
        '
        '_noteLabel
        '
        Me._noteLabel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._noteLabel.Location = New System.Drawing.Point(16, 65)
        Me._noteLabel.Name = "_noteLabel"
        Me._noteLabel.Size = New System.Drawing.Size(84, 20)
        Me._noteLabel.TabIndex = 9
        Me._noteLabel.Text = "NAMA KOMUNIKASI"
        '
        '_footerLabel
        '
        Me._footerLabel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._footerLabel.Location = New System.Drawing.Point(16, 30)
        Me._footerLabel.Name = "_footerLabel"
        Me._footerLabel.Size = New System.Drawing.Size(102, 20)
        Me._footerLabel.TabIndex = 8
        Me._footerLabel.Text = "Choose File"
        '
        '_queryTextBox
        '
        Me._queryTextBox.Location = New System.Drawing.Point(1070, 12)
        Me._queryTextBox.Name = "_queryTextBox"
        Me._queryTextBox.Size = New System.Drawing.Size(17, 20)
        Me._queryTextBox.TabIndex = 0
        Me._queryTextBox.Visible = False
        '
        '_queryLabel
        '
        Me._queryLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._queryLabel.Location = New System.Drawing.Point(1102, 12)
        Me._queryLabel.Name = "_queryLabel"
        Me._queryLabel.Size = New System.Drawing.Size(17, 17)
        Me._queryLabel.TabIndex = 4
        Me._queryLabel.Visible = False
        '
        '_statusLabel
        '
        Me._statusLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._statusLabel.Location = New System.Drawing.Point(1214, 12)
        Me._statusLabel.Name = "_statusLabel"
        Me._statusLabel.Size = New System.Drawing.Size(17, 17)
        Me._statusLabel.TabIndex = 3
        Me._statusLabel.Visible = False
        '
        '_messageLabel
        '
        Me._messageLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._messageLabel.Location = New System.Drawing.Point(1142, 12)
        Me._messageLabel.Name = "_messageLabel"
        Me._messageLabel.Size = New System.Drawing.Size(17, 17)
        Me._messageLabel.TabIndex = 2
        Me._messageLabel.Visible = False
        '
        '_progressLabel
        '
        Me._progressLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._progressLabel.Location = New System.Drawing.Point(1182, 12)
        Me._progressLabel.Name = "_progressLabel"
        Me._progressLabel.Size = New System.Drawing.Size(17, 17)
        Me._progressLabel.TabIndex = 1
        Me._progressLabel.Visible = False
        '
        'DatabaseSettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1234, 661)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "DatabaseSettingsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.Controls.Add(Me._fileGroupBox)
        Me.Controls.Add(Me._exportGroupBox)
        Me.Controls.Add(Me._buttonPanel)
        Me.Controls.Add(Me._optionsGroupBox)
        Me.Controls.Add(Me._tablesGroupBox)
        Me.Controls.Add(Me._filterGroupBox)
        Me.Controls.Add(Me._securityGroupBox)
        Me.Controls.Add(Me._reportGroupBox)
        Me.Controls.Add(Me._serverGroupBox)
        Me.Controls.Add(Me._objectsGroupBox)
        Me.Controls.Add(Me._advancedGroupBox)
        Me.Controls.Add(Me._logGroupBox)
        Me.Controls.Add(Me._queryTextBox)
        Me.Controls.Add(Me._queryLabel)
        Me.Controls.Add(Me._statusLabel)
        Me.Controls.Add(Me._messageLabel)
        Me.Controls.Add(Me._progressLabel)
        Me._fileGroupBox.ResumeLayout(False)
        Me._fileGroupBox.PerformLayout()
        Me._exportGroupBox.ResumeLayout(False)
        Me._buttonPanel.ResumeLayout(False)
        Me._optionsGroupBox.ResumeLayout(False)
        Me._tablesGroupBox.ResumeLayout(False)
        Me._filterGroupBox.ResumeLayout(False)
        Me._securityGroupBox.ResumeLayout(False)
        Me._reportGroupBox.ResumeLayout(False)
        Me._serverGroupBox.ResumeLayout(False)
        Me._serverGroupBox.PerformLayout()
        Me._objectsGroupBox.ResumeLayout(False)
        Me._advancedGroupBox.ResumeLayout(False)
        Me._logGroupBox.ResumeLayout(False)
        Me._logGroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
