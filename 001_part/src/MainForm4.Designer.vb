Partial Friend NotInheritable Class MainForm4
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Me.ToolTips = New System.Windows.Forms.ToolTip(Me._components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.BrowseDialog = New System.Windows.Forms.OpenFileDialog
        Me._timeoutBox = New System.Windows.Forms.TextBox
        Me._timeoutLabel = New System.Windows.Forms.Label
        Me._userLabel = New System.Windows.Forms.Label
        Me._passwordLabel = New System.Windows.Forms.Label
        Me._statusLabel = New System.Windows.Forms.Label
        Me._buttonPanel = New System.Windows.Forms.Panel
        Me._okButton = New System.Windows.Forms.Button
        Me._cancelButton = New System.Windows.Forms.Button
        Me._testButton = New System.Windows.Forms.Button
        Me._encryptCheck = New System.Windows.Forms.CheckBox
        Me._sharedCheck = New System.Windows.Forms.CheckBox
        Me._securityGroup = New System.Windows.Forms.GroupBox
        Me._driverCheck = New System.Windows.Forms.CheckBox
        Me._poolingCheck = New System.Windows.Forms.CheckBox
        Me._persistCheck = New System.Windows.Forms.CheckBox
        Me._cacheCheck = New System.Windows.Forms.CheckBox
        Me._logCheck = New System.Windows.Forms.CheckBox
        Me._traceCheck = New System.Windows.Forms.CheckBox
        Me._compressCheck = New System.Windows.Forms.CheckBox
        Me._featureGroup = New System.Windows.Forms.GroupBox
        Me._readOnlyCheck = New System.Windows.Forms.CheckBox
        Me._autoCommitCheck = New System.Windows.Forms.CheckBox
        Me._promptCheck = New System.Windows.Forms.CheckBox
        Me._reconnectCheck = New System.Windows.Forms.CheckBox
        Me._failoverCheck = New System.Windows.Forms.CheckBox
        Me._marsCheck = New System.Windows.Forms.CheckBox
        Me._lazyLoadCheck = New System.Windows.Forms.CheckBox
        Me._batchCheck = New System.Windows.Forms.CheckBox
        Me._debugCheck = New System.Windows.Forms.CheckBox
        Me._verboseCheck = New System.Windows.Forms.CheckBox
        Me._profileCheck = New System.Windows.Forms.CheckBox
        Me._snapshotCheck = New System.Windows.Forms.CheckBox
        Me._extrasGroup = New System.Windows.Forms.GroupBox
        Me._indexCheck = New System.Windows.Forms.CheckBox
        Me._vacuumCheck = New System.Windows.Forms.CheckBox
        Me._backupCheck = New System.Windows.Forms.CheckBox
        Me._archiveCheck = New System.Windows.Forms.CheckBox
        Me._maintenanceGroup = New System.Windows.Forms.GroupBox
        Me._strictCheck = New System.Windows.Forms.CheckBox
        Me._auditCheck = New System.Windows.Forms.CheckBox
        Me._notifyCheck = New System.Windows.Forms.CheckBox
        Me._notifyGroup = New System.Windows.Forms.GroupBox
        Me._mailCheck = New System.Windows.Forms.CheckBox
        Me._smsCheck = New System.Windows.Forms.CheckBox
        Me._popupCheck = New System.Windows.Forms.CheckBox
        Me._alertGroup = New System.Windows.Forms.GroupBox
        Me._proxyBox = New System.Windows.Forms.TextBox
        Me._portBox = New System.Windows.Forms.TextBox
        Me._retryBox = New System.Windows.Forms.TextBox
        Me._limitBox = New System.Windows.Forms.TextBox
        Me._labelBox = New System.Windows.Forms.TextBox
        Me._proxyLabel = New System.Windows.Forms.Label
        Me._portLabel = New System.Windows.Forms.Label
        Me._retryLabel = New System.Windows.Forms.Label
        Me._limitLabel = New System.Windows.Forms.Label
        Me._extraLabel = New System.Windows.Forms.Label
        Me._targetGroup = New System.Windows.Forms.GroupBox
        Me._targetCombo = New System.Windows.Forms.ComboBox
        Me._engineCombo = New System.Windows.Forms.ComboBox
        Me._modeCombo = New System.Windows.Forms.ComboBox
        Me._levelCombo = New System.Windows.Forms.ComboBox
        Me._providerCombo = New System.Windows.Forms.ComboBox
        Me._browseButton = New System.Windows.Forms.Button
        Me._saveButton = New System.Windows.Forms.Button
        Me._loadButton = New System.Windows.Forms.Button
        Me._resetButton = New System.Windows.Forms.Button
        Me._fileLabel = New System.Windows.Forms.Label
        Me._folderLabel = New System.Windows.Forms.Label
        Me._stateLabel = New System.Windows.Forms.Label
        Me._hintLabel = New System.Windows.Forms.Label
        Me._versionLabel = New System.Windows.Forms.Label
        Me._summaryGroup = New System.Windows.Forms.GroupBox
        Me._showSummaryCheck = New System.Windows.Forms.CheckBox
        Me._confirmCheck = New System.Windows.Forms.CheckBox
        Me._optionsGroup = New System.Windows.Forms.GroupBox
        Me._windowsAuthRadio = New System.Windows.Forms.RadioButton
        Me._sqlAuthRadio = New System.Windows.Forms.RadioButton
        Me._connectionGroup = New System.Windows.Forms.GroupBox
        Me._pathBox = New System.Windows.Forms.TextBox
        Me._nameBox = New System.Windows.Forms.TextBox
        Me._keyBox = New System.Windows.Forms.TextBox
        Me._pathLabel = New System.Windows.Forms.Label
        Me._nameLabel = New System.Windows.Forms.Label
        Me._keyLabel = New System.Windows.Forms.Label
        Me._authGroup = New System.Windows.Forms.GroupBox
        Me._serverBox = New System.Windows.Forms.TextBox
        Me._databaseBox = New System.Windows.Forms.TextBox
        Me._serverLabel = New System.Windows.Forms.Label
        Me._closeButton = New System.Windows.Forms.Button
        Me._buttonPanel.SuspendLayout()
        Me._securityGroup.SuspendLayout()
        Me._featureGroup.SuspendLayout()
        Me._extrasGroup.SuspendLayout()
        Me._maintenanceGroup.SuspendLayout()
        Me._notifyGroup.SuspendLayout()
        Me._alertGroup.SuspendLayout()
        Me._targetGroup.SuspendLayout()
        Me._summaryGroup.SuspendLayout()
        Me._optionsGroup.SuspendLayout()
        Me._connectionGroup.SuspendLayout()
        Me._authGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        '_timeoutBox
        '
        Me._timeoutBox.Location = New System.Drawing.Point(1070, 12)
        Me._timeoutBox.Name = "_timeoutBox"
        Me._timeoutBox.Size = New System.Drawing.Size(17, 20)
        Me._timeoutBox.TabIndex = 0
        Me._timeoutBox.Visible = False
        '
        '_timeoutLabel
        '
        Me._timeoutLabel.Location = New System.Drawing.Point(1102, 12)
        Me._timeoutLabel.Name = "_timeoutLabel"
        Me._timeoutLabel.Size = New System.Drawing.Size(17, 17)
        Me._timeoutLabel.TabIndex = 4
        Me._timeoutLabel.Visible = False
        '
        '_userLabel
        '
        Me._userLabel.Location = New System.Drawing.Point(1214, 12)
        Me._userLabel.Name = "_userLabel"
        Me._userLabel.Size = New System.Drawing.Size(17, 17)
        Me._userLabel.TabIndex = 3
        Me._userLabel.Visible = False
        '
        '_passwordLabel
        '
        Me._passwordLabel.Location = New System.Drawing.Point(1142, 12)
        Me._passwordLabel.Name = "_passwordLabel"
        Me._passwordLabel.Size = New System.Drawing.Size(17, 17)
        Me._passwordLabel.TabIndex = 2
        Me._passwordLabel.Visible = False
        '
        '_statusLabel
        '
        Me._statusLabel.Location = New System.Drawing.Point(1182, 12)
        Me._statusLabel.Name = "_statusLabel"
        Me._statusLabel.Size = New System.Drawing.Size(17, 17)
        Me._statusLabel.TabIndex = 1
        Me._statusLabel.Visible = False
        '
        '_buttonPanel
        '
        Me._buttonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._buttonPanel.Controls.Add(Me._okButton)
        Me._buttonPanel.Controls.Add(Me._cancelButton)
        Me._buttonPanel.Controls.Add(Me._testButton)
        Me._buttonPanel.Controls.Add(Me._encryptCheck)
        Me._buttonPanel.Controls.Add(Me._sharedCheck)
        Me._buttonPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me._buttonPanel.Location = New System.Drawing.Point(0, 592)
        Me._buttonPanel.Name = "_buttonPanel"
        Me._buttonPanel.Size = New System.Drawing.Size(1234, 69)
        Me._buttonPanel.TabIndex = 92
        '
        '_okButton
        '
        Me._okButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._okButton.Location = New System.Drawing.Point(322, 10)
        Me._okButton.Name = "_okButton"
        Me._okButton.Size = New System.Drawing.Size(150, 46)
        Me._okButton.TabIndex = 123
        Me._okButton.Text = "BATAL"
        '
        '_cancelButton
        '
        Me._cancelButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._cancelButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._cancelButton.Location = New System.Drawing.Point(10, 10)
        Me._cancelButton.Name = "_cancelButton"
        Me._cancelButton.Size = New System.Drawing.Size(150, 46)
        Me._cancelButton.TabIndex = 68
        Me._cancelButton.Text = "SETUP"
        '
        '_testButton
        '
        Me._testButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._testButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._testButton.Location = New System.Drawing.Point(166, 10)
        Me._testButton.Name = "_testButton"
        Me._testButton.Size = New System.Drawing.Size(150, 46)
        Me._testButton.TabIndex = 67
        Me._testButton.Text = "SIMPAN"
        '
        '_encryptCheck
        '
        Me._encryptCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._encryptCheck.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._encryptCheck.Location = New System.Drawing.Point(716, 25)
        Me._encryptCheck.Name = "_encryptCheck"
        Me._encryptCheck.Size = New System.Drawing.Size(145, 29)
        Me._encryptCheck.TabIndex = 65
        Me._encryptCheck.Text = "Program Komunikasi"
        '
        '_sharedCheck
        '
        Me._sharedCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._sharedCheck.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._sharedCheck.Location = New System.Drawing.Point(870, 25)
        Me._sharedCheck.Name = "_sharedCheck"
        Me._sharedCheck.Size = New System.Drawing.Size(145, 29)
        Me._sharedCheck.TabIndex = 66
        '
        '_securityGroup
        '
        Me._securityGroup.BackColor = System.Drawing.Color.White
        Me._securityGroup.Controls.Add(Me._driverCheck)
        Me._securityGroup.Controls.Add(Me._poolingCheck)
        Me._securityGroup.Controls.Add(Me._persistCheck)
        Me._securityGroup.Controls.Add(Me._cacheCheck)
        Me._securityGroup.Controls.Add(Me._logCheck)
        Me._securityGroup.Controls.Add(Me._traceCheck)
        Me._securityGroup.Controls.Add(Me._compressCheck)
        Me._securityGroup.Location = New System.Drawing.Point(446, 186)
        Me._securityGroup.Name = "_securityGroup"
        Me._securityGroup.Size = New System.Drawing.Size(400, 104)
        Me._securityGroup.TabIndex = 134
        Me._securityGroup.Text = "Grafik Short"
        '
        '_driverCheck
        '
        Me._driverCheck.Location = New System.Drawing.Point(16, 32)
        Me._driverCheck.Name = "_driverCheck"
        Me._driverCheck.Size = New System.Drawing.Size(90, 27)
        Me._driverCheck.TabIndex = 51
        Me._driverCheck.Text = "IC SUM"
        '
        '_poolingCheck
        '
        Me._poolingCheck.Location = New System.Drawing.Point(208, 30)
        Me._poolingCheck.Name = "_poolingCheck"
        Me._poolingCheck.Size = New System.Drawing.Size(89, 23)
        Me._poolingCheck.TabIndex = 50
        Me._poolingCheck.Text = "PREC"
        '
        '_persistCheck
        '
        Me._persistCheck.Location = New System.Drawing.Point(112, 32)
        Me._persistCheck.Name = "_persistCheck"
        Me._persistCheck.Size = New System.Drawing.Size(73, 23)
        Me._persistCheck.TabIndex = 49
        Me._persistCheck.Text = "TEMPERATUR"
        '
        '_cacheCheck
        '
        Me._cacheCheck.Location = New System.Drawing.Point(16, 63)
        Me._cacheCheck.Name = "_cacheCheck"
        Me._cacheCheck.Size = New System.Drawing.Size(89, 23)
        Me._cacheCheck.TabIndex = 48
        Me._cacheCheck.Text = "MOISTURE"
        '
        '_logCheck
        '
        Me._logCheck.Location = New System.Drawing.Point(304, 29)
        Me._logCheck.Name = "_logCheck"
        Me._logCheck.Size = New System.Drawing.Size(73, 23)
        Me._logCheck.TabIndex = 47
        Me._logCheck.Text = "KETERANGAN"
        '
        '_traceCheck
        '
        Me._traceCheck.Location = New System.Drawing.Point(208, 63)
        Me._traceCheck.Name = "_traceCheck"
        Me._traceCheck.Size = New System.Drawing.Size(65, 23)
        Me._traceCheck.TabIndex = 46
        Me._traceCheck.Text = "IC NI"
        '
        '_compressCheck
        '
        Me._compressCheck.Location = New System.Drawing.Point(112, 63)
        Me._compressCheck.Name = "_compressCheck"
        Me._compressCheck.Size = New System.Drawing.Size(81, 23)
        Me._compressCheck.TabIndex = 45
        Me._compressCheck.Text = "Hari"
        '
        '_featureGroup
        '
        Me._featureGroup.BackColor = System.Drawing.Color.White
        Me._featureGroup.Controls.Add(Me._readOnlyCheck)
        Me._featureGroup.Controls.Add(Me._autoCommitCheck)
        Me._featureGroup.Controls.Add(Me._promptCheck)
        Me._featureGroup.Controls.Add(Me._reconnectCheck)
        Me._featureGroup.Controls.Add(Me._failoverCheck)
        Me._featureGroup.Controls.Add(Me._marsCheck)
        Me._featureGroup.Controls.Add(Me._lazyLoadCheck)
        Me._featureGroup.Controls.Add(Me._batchCheck)
        Me._featureGroup.Controls.Add(Me._debugCheck)
        Me._featureGroup.Controls.Add(Me._verboseCheck)
        Me._featureGroup.Controls.Add(Me._profileCheck)
        Me._featureGroup.Controls.Add(Me._snapshotCheck)
        Me._featureGroup.Location = New System.Drawing.Point(446, 40)
        Me._featureGroup.Name = "_featureGroup"
        Me._featureGroup.Size = New System.Drawing.Size(400, 138)
        Me._featureGroup.TabIndex = 133
        Me._featureGroup.Text = "CHECKBOX LOKASI"
        '
        '_readOnlyCheck
        '
        Me._readOnlyCheck.Location = New System.Drawing.Point(304, 32)
        Me._readOnlyCheck.Name = "_readOnlyCheck"
        Me._readOnlyCheck.Size = New System.Drawing.Size(90, 27)
        Me._readOnlyCheck.TabIndex = 35
        Me._readOnlyCheck.Text = "JENIS LIMBAH"
        '
        '_autoCommitCheck
        '
        Me._autoCommitCheck.Location = New System.Drawing.Point(16, 63)
        Me._autoCommitCheck.Name = "_autoCommitCheck"
        Me._autoCommitCheck.Size = New System.Drawing.Size(90, 27)
        Me._autoCommitCheck.TabIndex = 43
        Me._autoCommitCheck.Text = "BUKA TUTUP"
        '
        '_promptCheck
        '
        Me._promptCheck.Location = New System.Drawing.Point(112, 96)
        Me._promptCheck.Name = "_promptCheck"
        Me._promptCheck.Size = New System.Drawing.Size(90, 27)
        Me._promptCheck.TabIndex = 42
        Me._promptCheck.Text = "MISTING"
        '
        '_reconnectCheck
        '
        Me._reconnectCheck.Location = New System.Drawing.Point(112, 63)
        Me._reconnectCheck.Name = "_reconnectCheck"
        Me._reconnectCheck.Size = New System.Drawing.Size(90, 27)
        Me._reconnectCheck.TabIndex = 41
        Me._reconnectCheck.Text = "SUARA"
        '
        '_failoverCheck
        '
        Me._failoverCheck.Location = New System.Drawing.Point(112, 32)
        Me._failoverCheck.Name = "_failoverCheck"
        Me._failoverCheck.Size = New System.Drawing.Size(90, 27)
        Me._failoverCheck.TabIndex = 40
        Me._failoverCheck.Text = "LAMPU"
        '
        '_marsCheck
        '
        Me._marsCheck.Location = New System.Drawing.Point(208, 96)
        Me._marsCheck.Name = "_marsCheck"
        Me._marsCheck.Size = New System.Drawing.Size(90, 27)
        Me._marsCheck.TabIndex = 39
        Me._marsCheck.Text = "JENIS KIPAS"
        '
        '_lazyLoadCheck
        '
        Me._lazyLoadCheck.Location = New System.Drawing.Point(16, 96)
        Me._lazyLoadCheck.Name = "_lazyLoadCheck"
        Me._lazyLoadCheck.Size = New System.Drawing.Size(90, 27)
        Me._lazyLoadCheck.TabIndex = 38
        Me._lazyLoadCheck.Text = "PEMANAS"
        '
        '_batchCheck
        '
        Me._batchCheck.Location = New System.Drawing.Point(208, 32)
        Me._batchCheck.Name = "_batchCheck"
        Me._batchCheck.Size = New System.Drawing.Size(90, 27)
        Me._batchCheck.TabIndex = 37
        Me._batchCheck.Text = "CURTAIN"
        '
        '_debugCheck
        '
        Me._debugCheck.Location = New System.Drawing.Point(208, 63)
        Me._debugCheck.Name = "_debugCheck"
        Me._debugCheck.Size = New System.Drawing.Size(90, 27)
        Me._debugCheck.TabIndex = 36
        Me._debugCheck.Text = StringTable.GetString(-1176794085)
        '
        '_verboseCheck
        '
        Me._verboseCheck.Location = New System.Drawing.Point(16, 32)
        Me._verboseCheck.Name = "_verboseCheck"
        Me._verboseCheck.Size = New System.Drawing.Size(90, 27)
        Me._verboseCheck.TabIndex = 34
        Me._verboseCheck.Text = "LAMPU"
        '
        '_profileCheck
        '
        Me._profileCheck.Location = New System.Drawing.Point(304, 63)
        Me._profileCheck.Name = "_profileCheck"
        Me._profileCheck.Size = New System.Drawing.Size(90, 27)
        Me._profileCheck.TabIndex = 33
        Me._profileCheck.Text = StringTable.GetString(-1176793646)
        '
        '_snapshotCheck
        '
        Me._snapshotCheck.Location = New System.Drawing.Point(304, 96)
        Me._snapshotCheck.Name = "_snapshotCheck"
        Me._snapshotCheck.Size = New System.Drawing.Size(90, 27)
        Me._snapshotCheck.TabIndex = 32
        Me._snapshotCheck.Text = "LIMBAH"
        '
        '_extrasGroup
        '
        Me._extrasGroup.BackColor = System.Drawing.Color.White
        Me._extrasGroup.Controls.Add(Me._indexCheck)
        Me._extrasGroup.Controls.Add(Me._vacuumCheck)
        Me._extrasGroup.Controls.Add(Me._backupCheck)
        Me._extrasGroup.Controls.Add(Me._archiveCheck)
        Me._extrasGroup.Location = New System.Drawing.Point(446, 447)
        Me._extrasGroup.Name = "_extrasGroup"
        Me._extrasGroup.Size = New System.Drawing.Size(400, 69)
        Me._extrasGroup.TabIndex = 132
        Me._extrasGroup.Text = "Grafik Update"
        '
        '_indexCheck
        '
        Me._indexCheck.Location = New System.Drawing.Point(16, 28)
        Me._indexCheck.Name = "_indexCheck"
        Me._indexCheck.Size = New System.Drawing.Size(97, 20)
        Me._indexCheck.TabIndex = 70
        Me._indexCheck.Text = "Minimum"
        '
        '_vacuumCheck
        '
        Me._vacuumCheck.Location = New System.Drawing.Point(116, 28)
        Me._vacuumCheck.Name = "_vacuumCheck"
        Me._vacuumCheck.Size = New System.Drawing.Size(89, 20)
        Me._vacuumCheck.TabIndex = 69
        Me._vacuumCheck.Text = "Maximum"
        '
        '_backupCheck
        '
        Me._backupCheck.Location = New System.Drawing.Point(208, 28)
        Me._backupCheck.Name = "_backupCheck"
        Me._backupCheck.Size = New System.Drawing.Size(89, 20)
        Me._backupCheck.TabIndex = 68
        Me._backupCheck.Text = "Rata-Rata"
        '
        '_archiveCheck
        '
        Me._archiveCheck.Location = New System.Drawing.Point(299, 28)
        Me._archiveCheck.Name = "_archiveCheck"
        Me._archiveCheck.Size = New System.Drawing.Size(97, 20)
        Me._archiveCheck.TabIndex = 67
        Me._archiveCheck.Text = "Luwet"
        Me._archiveCheck.Visible = False
        '
        '_maintenanceGroup
        '
        Me._maintenanceGroup.BackColor = System.Drawing.Color.White
        Me._maintenanceGroup.Controls.Add(Me._strictCheck)
        Me._maintenanceGroup.Controls.Add(Me._auditCheck)
        Me._maintenanceGroup.Controls.Add(Me._notifyCheck)
        Me._maintenanceGroup.Location = New System.Drawing.Point(446, 372)
        Me._maintenanceGroup.Name = "_maintenanceGroup"
        Me._maintenanceGroup.Size = New System.Drawing.Size(400, 69)
        Me._maintenanceGroup.TabIndex = 131
        Me._maintenanceGroup.Text = "Send Program"
        '
        '_strictCheck
        '
        Me._strictCheck.Location = New System.Drawing.Point(16, 28)
        Me._strictCheck.Name = "_strictCheck"
        Me._strictCheck.Size = New System.Drawing.Size(89, 20)
        Me._strictCheck.TabIndex = 59
        Me._strictCheck.Text = "Milisecond"
        '
        '_auditCheck
        '
        Me._auditCheck.Location = New System.Drawing.Point(112, 28)
        Me._auditCheck.Name = "_auditCheck"
        Me._auditCheck.Size = New System.Drawing.Size(73, 20)
        Me._auditCheck.TabIndex = 58
        Me._auditCheck.Text = "Jam"
        '
        '_notifyCheck
        '
        Me._notifyCheck.Location = New System.Drawing.Point(192, 28)
        Me._notifyCheck.Name = "_notifyCheck"
        Me._notifyCheck.Size = New System.Drawing.Size(89, 20)
        Me._notifyCheck.TabIndex = 57
        Me._notifyCheck.Text = "Sinyal"
        '
        '_notifyGroup
        '
        Me._notifyGroup.BackColor = System.Drawing.Color.White
        Me._notifyGroup.Controls.Add(Me._mailCheck)
        Me._notifyGroup.Controls.Add(Me._smsCheck)
        Me._notifyGroup.Controls.Add(Me._popupCheck)
        Me._notifyGroup.Location = New System.Drawing.Point(446, 296)
        Me._notifyGroup.Name = "_notifyGroup"
        Me._notifyGroup.Size = New System.Drawing.Size(400, 69)
        Me._notifyGroup.TabIndex = 130
        Me._notifyGroup.Text = "Grafik Long"
        '
        '_mailCheck
        '
        Me._mailCheck.Location = New System.Drawing.Point(16, 28)
        Me._mailCheck.Name = "_mailCheck"
        Me._mailCheck.Size = New System.Drawing.Size(89, 20)
        Me._mailCheck.TabIndex = 55
        Me._mailCheck.Text = "Hari"
        '
        '_smsCheck
        '
        Me._smsCheck.Location = New System.Drawing.Point(112, 28)
        Me._smsCheck.Name = "_smsCheck"
        Me._smsCheck.Size = New System.Drawing.Size(73, 20)
        Me._smsCheck.TabIndex = 54
        Me._smsCheck.Text = "Bulan"
        '
        '_popupCheck
        '
        Me._popupCheck.Location = New System.Drawing.Point(192, 28)
        Me._popupCheck.Name = "_popupCheck"
        Me._popupCheck.Size = New System.Drawing.Size(89, 20)
        Me._popupCheck.TabIndex = 53
        Me._popupCheck.Text = "Minggu"
        '
        '_alertGroup
        '
        Me._alertGroup.BackColor = System.Drawing.Color.White
        Me._alertGroup.Controls.Add(Me._proxyBox)
        Me._alertGroup.Controls.Add(Me._portBox)
        Me._alertGroup.Controls.Add(Me._retryBox)
        Me._alertGroup.Controls.Add(Me._limitBox)
        Me._alertGroup.Controls.Add(Me._labelBox)
        Me._alertGroup.Controls.Add(Me._proxyLabel)
        Me._alertGroup.Controls.Add(Me._portLabel)
        Me._alertGroup.Controls.Add(Me._retryLabel)
        Me._alertGroup.Controls.Add(Me._limitLabel)
        Me._alertGroup.Controls.Add(Me._extraLabel)
        Me._alertGroup.Location = New System.Drawing.Point(852, 260)
        Me._alertGroup.Name = "_alertGroup"
        Me._alertGroup.Size = New System.Drawing.Size(330, 225)
        Me._alertGroup.TabIndex = 136
        Me._alertGroup.Text = "INPUT ALARM"
        '
        '_proxyBox
        '
        Me._proxyBox.Location = New System.Drawing.Point(88, 43)
        Me._proxyBox.Name = "_proxyBox"
        Me._proxyBox.Size = New System.Drawing.Size(209, 16)
        Me._proxyBox.TabIndex = 10
        '
        '_portBox
        '
        Me._portBox.Location = New System.Drawing.Point(88, 76)
        Me._portBox.Name = "_portBox"
        Me._portBox.Size = New System.Drawing.Size(209, 16)
        Me._portBox.TabIndex = 9
        '
        '_retryBox
        '
        Me._retryBox.Location = New System.Drawing.Point(88, 109)
        Me._retryBox.Name = "_retryBox"
        Me._retryBox.Size = New System.Drawing.Size(209, 16)
        Me._retryBox.TabIndex = 8
        '
        '_limitBox
        '
        Me._limitBox.Location = New System.Drawing.Point(88, 142)
        Me._limitBox.Name = "_limitBox"
        Me._limitBox.Size = New System.Drawing.Size(209, 16)
        Me._limitBox.TabIndex = 7
        '
        '_labelBox
        '
        Me._labelBox.Location = New System.Drawing.Point(88, 175)
        Me._labelBox.Name = "_labelBox"
        Me._labelBox.Size = New System.Drawing.Size(209, 16)
        Me._labelBox.TabIndex = 6
        '
        '_proxyLabel
        '
        Me._proxyLabel.Location = New System.Drawing.Point(17, 177)
        Me._proxyLabel.Name = "_proxyLabel"
        Me._proxyLabel.Size = New System.Drawing.Size(41, 23)
        Me._proxyLabel.TabIndex = 15
        Me._proxyLabel.Text = "TOP"
        '
        '_portLabel
        '
        Me._portLabel.Location = New System.Drawing.Point(16, 78)
        Me._portLabel.Name = "_portLabel"
        Me._portLabel.Size = New System.Drawing.Size(57, 23)
        Me._portLabel.TabIndex = 14
        Me._portLabel.Text = "ALARM2"
        '
        '_retryLabel
        '
        Me._retryLabel.Location = New System.Drawing.Point(16, 45)
        Me._retryLabel.Name = "_retryLabel"
        Me._retryLabel.Size = New System.Drawing.Size(65, 23)
        Me._retryLabel.TabIndex = 13
        Me._retryLabel.Text = "BOTTOM"
        '
        '_limitLabel
        '
        Me._limitLabel.Location = New System.Drawing.Point(16, 144)
        Me._limitLabel.Name = "_limitLabel"
        Me._limitLabel.Size = New System.Drawing.Size(65, 23)
        Me._limitLabel.TabIndex = 12
        Me._limitLabel.Text = "ALARM1"
        '
        '_extraLabel
        '
        Me._extraLabel.Location = New System.Drawing.Point(17, 111)
        Me._extraLabel.Name = "_extraLabel"
        Me._extraLabel.Size = New System.Drawing.Size(57, 23)
        Me._extraLabel.TabIndex = 11
        Me._extraLabel.Text = StringTable.GetString(-1176785819)
        '
        '_targetGroup
        '
        Me._targetGroup.BackColor = System.Drawing.Color.White
        Me._targetGroup.Controls.Add(Me._targetCombo)
        Me._targetGroup.Controls.Add(Me._engineCombo)
        Me._targetGroup.Controls.Add(Me._modeCombo)
        Me._targetGroup.Controls.Add(Me._levelCombo)
        Me._targetGroup.Controls.Add(Me._providerCombo)
        Me._targetGroup.Controls.Add(Me._browseButton)
        Me._targetGroup.Controls.Add(Me._saveButton)
        Me._targetGroup.Controls.Add(Me._loadButton)
        Me._targetGroup.Controls.Add(Me._resetButton)
        Me._targetGroup.Controls.Add(Me._fileLabel)
        Me._targetGroup.Controls.Add(Me._folderLabel)
        Me._targetGroup.Controls.Add(Me._stateLabel)
        Me._targetGroup.Controls.Add(Me._hintLabel)
        Me._targetGroup.Controls.Add(Me._versionLabel)
        Me._targetGroup.Location = New System.Drawing.Point(852, 40)
        Me._targetGroup.Name = "_targetGroup"
        Me._targetGroup.Size = New System.Drawing.Size(330, 214)
        Me._targetGroup.TabIndex = 135
        Me._targetGroup.Text = "NAMA LOKASI OUTPUT"
        '
        '_targetCombo
        '
        Me._targetCombo.Location = New System.Drawing.Point(88, 164)
        Me._targetCombo.Name = "_targetCombo"
        Me._targetCombo.Size = New System.Drawing.Size(137, 23)
        Me._targetCombo.TabIndex = 25
        '
        '_engineCombo
        '
        Me._engineCombo.Location = New System.Drawing.Point(88, 65)
        Me._engineCombo.Name = "_engineCombo"
        Me._engineCombo.Size = New System.Drawing.Size(137, 23)
        Me._engineCombo.TabIndex = 24
        '
        '_modeCombo
        '
        Me._modeCombo.Location = New System.Drawing.Point(88, 131)
        Me._modeCombo.Name = "_modeCombo"
        Me._modeCombo.Size = New System.Drawing.Size(137, 23)
        Me._modeCombo.TabIndex = 23
        '
        '_levelCombo
        '
        Me._levelCombo.Location = New System.Drawing.Point(88, 32)
        Me._levelCombo.Name = "_levelCombo"
        Me._levelCombo.Size = New System.Drawing.Size(137, 23)
        Me._levelCombo.TabIndex = 22
        '
        '_providerCombo
        '
        Me._providerCombo.Location = New System.Drawing.Point(88, 98)
        Me._providerCombo.Name = "_providerCombo"
        Me._providerCombo.Size = New System.Drawing.Size(137, 23)
        Me._providerCombo.TabIndex = 21
        Me._providerCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        '_browseButton
        '
        Me._browseButton.Location = New System.Drawing.Point(243, 27)
        Me._browseButton.Name = "_browseButton"
        Me._browseButton.Size = New System.Drawing.Size(80, 29)
        Me._browseButton.TabIndex = 20
        Me._browseButton.Text = "EDIT"
        '
        '_saveButton
        '
        Me._saveButton.Location = New System.Drawing.Point(243, 61)
        Me._saveButton.Name = "_saveButton"
        Me._saveButton.Size = New System.Drawing.Size(80, 29)
        Me._saveButton.TabIndex = 19
        Me._saveButton.Text = "EDIT"
        '
        '_loadButton
        '
        Me._loadButton.Location = New System.Drawing.Point(243, 126)
        Me._loadButton.Name = "_loadButton"
        Me._loadButton.Size = New System.Drawing.Size(80, 29)
        Me._loadButton.TabIndex = 18
        Me._loadButton.Text = "EDIT"
        '
        '_resetButton
        '
        Me._resetButton.Location = New System.Drawing.Point(243, 159)
        Me._resetButton.Name = "_resetButton"
        Me._resetButton.Size = New System.Drawing.Size(80, 29)
        Me._resetButton.TabIndex = 17
        Me._resetButton.Text = "EDIT"
        '
        '_fileLabel
        '
        Me._fileLabel.Location = New System.Drawing.Point(17, 166)
        Me._fileLabel.Name = "_fileLabel"
        Me._fileLabel.Size = New System.Drawing.Size(41, 23)
        Me._fileLabel.TabIndex = 30
        Me._fileLabel.Text = "TOP"
        '
        '_folderLabel
        '
        Me._folderLabel.Location = New System.Drawing.Point(16, 69)
        Me._folderLabel.Name = "_folderLabel"
        Me._folderLabel.Size = New System.Drawing.Size(57, 23)
        Me._folderLabel.TabIndex = 29
        Me._folderLabel.Text = "ALARM2"
        '
        '_stateLabel
        '
        Me._stateLabel.Location = New System.Drawing.Point(16, 36)
        Me._stateLabel.Name = "_stateLabel"
        Me._stateLabel.Size = New System.Drawing.Size(65, 23)
        Me._stateLabel.TabIndex = 28
        Me._stateLabel.Text = "BOTTOM"
        '
        '_hintLabel
        '
        Me._hintLabel.Location = New System.Drawing.Point(17, 136)
        Me._hintLabel.Name = "_hintLabel"
        Me._hintLabel.Size = New System.Drawing.Size(65, 23)
        Me._hintLabel.TabIndex = 27
        Me._hintLabel.Text = "ALARM1"
        '
        '_versionLabel
        '
        Me._versionLabel.Location = New System.Drawing.Point(16, 103)
        Me._versionLabel.Name = "_versionLabel"
        Me._versionLabel.Size = New System.Drawing.Size(57, 23)
        Me._versionLabel.TabIndex = 26
        Me._versionLabel.Text = StringTable.GetString(-1176785819)
        '
        '_summaryGroup
        '
        Me._summaryGroup.BackColor = System.Drawing.Color.White
        Me._summaryGroup.Controls.Add(Me._showSummaryCheck)
        Me._summaryGroup.Controls.Add(Me._confirmCheck)
        Me._summaryGroup.Location = New System.Drawing.Point(852, 491)
        Me._summaryGroup.Name = "_summaryGroup"
        Me._summaryGroup.Size = New System.Drawing.Size(330, 60)
        Me._summaryGroup.TabIndex = 137
        Me._summaryGroup.Text = "SMS ALARM"
        '
        '_showSummaryCheck
        '
        Me._showSummaryCheck.Location = New System.Drawing.Point(142, 23)
        Me._showSummaryCheck.Name = "_showSummaryCheck"
        Me._showSummaryCheck.Size = New System.Drawing.Size(181, 20)
        Me._showSummaryCheck.TabIndex = 95
        Me._showSummaryCheck.Text = "Pengirim SMS"
        '
        '_confirmCheck
        '
        Me._confirmCheck.Location = New System.Drawing.Point(16, 23)
        Me._confirmCheck.Name = "_confirmCheck"
        Me._confirmCheck.Size = New System.Drawing.Size(120, 20)
        Me._confirmCheck.TabIndex = 94
        Me._confirmCheck.Text = "Pengirim SMS"
        '
        '_optionsGroup
        '
        Me._optionsGroup.BackColor = System.Drawing.Color.White
        Me._optionsGroup.Controls.Add(Me._windowsAuthRadio)
        Me._optionsGroup.Controls.Add(Me._sqlAuthRadio)
        Me._optionsGroup.Location = New System.Drawing.Point(40, 519)
        Me._optionsGroup.Name = "_optionsGroup"
        Me._optionsGroup.Size = New System.Drawing.Size(400, 60)
        Me._optionsGroup.TabIndex = 71
        Me._optionsGroup.Text = "Mode Dummy"
        '
        '_windowsAuthRadio
        '
        Me._windowsAuthRadio.Location = New System.Drawing.Point(24, 24)
        Me._windowsAuthRadio.Name = "_windowsAuthRadio"
        Me._windowsAuthRadio.Size = New System.Drawing.Size(80, 20)
        Me._windowsAuthRadio.TabIndex = 73
        Me._windowsAuthRadio.Text = "Tidak"
        '
        '_sqlAuthRadio
        '
        Me._sqlAuthRadio.Location = New System.Drawing.Point(111, 24)
        Me._sqlAuthRadio.Name = "_sqlAuthRadio"
        Me._sqlAuthRadio.Size = New System.Drawing.Size(80, 20)
        Me._sqlAuthRadio.TabIndex = 72
        Me._sqlAuthRadio.Text = "Ya"
        '
        '_connectionGroup
        '
        Me._connectionGroup.BackColor = System.Drawing.Color.White
        Me._connectionGroup.Controls.Add(Me._pathBox)
        Me._connectionGroup.Controls.Add(Me._nameBox)
        Me._connectionGroup.Controls.Add(Me._keyBox)
        Me._connectionGroup.Controls.Add(Me._pathLabel)
        Me._connectionGroup.Controls.Add(Me._nameLabel)
        Me._connectionGroup.Controls.Add(Me._keyLabel)
        Me._connectionGroup.Location = New System.Drawing.Point(40, 40)
        Me._connectionGroup.Name = "_connectionGroup"
        Me._connectionGroup.Size = New System.Drawing.Size(400, 129)
        Me._connectionGroup.TabIndex = 87
        Me._connectionGroup.Text = "  Setup Database Password    "
        '
        '_pathBox
        '
        Me._pathBox.Location = New System.Drawing.Point(130, 56)
        Me._pathBox.Name = "_pathBox"
        Me._pathBox.Size = New System.Drawing.Size(233, 23)
        Me._pathBox.TabIndex = 92
        '
        '_nameBox
        '
        Me._nameBox.Location = New System.Drawing.Point(130, 85)
        Me._nameBox.Name = "_nameBox"
        Me._nameBox.Size = New System.Drawing.Size(233, 23)
        Me._nameBox.TabIndex = 91
        '
        '_keyBox
        '
        Me._keyBox.Location = New System.Drawing.Point(130, 27)
        Me._keyBox.Name = "_keyBox"
        Me._keyBox.Size = New System.Drawing.Size(233, 23)
        Me._keyBox.TabIndex = 90
        '
        '_pathLabel
        '
        Me._pathLabel.Location = New System.Drawing.Point(32, 64)
        Me._pathLabel.Name = "_pathLabel"
        Me._pathLabel.Size = New System.Drawing.Size(49, 17)
        Me._pathLabel.TabIndex = 93
        Me._pathLabel.Text = "IPADDRESS"
        '
        '_nameLabel
        '
        Me._nameLabel.Location = New System.Drawing.Point(32, 32)
        Me._nameLabel.Name = "_nameLabel"
        Me._nameLabel.Size = New System.Drawing.Size(57, 21)
        Me._nameLabel.TabIndex = 89
        Me._nameLabel.Text = "USER NAME"
        '
        '_keyLabel
        '
        Me._keyLabel.Location = New System.Drawing.Point(32, 96)
        Me._keyLabel.Name = "_keyLabel"
        Me._keyLabel.Size = New System.Drawing.Size(57, 17)
        Me._keyLabel.TabIndex = 88
        Me._keyLabel.Text = StringTable.GetString(-1176784715)
        '
        '_authGroup
        '
        Me._authGroup.BackColor = System.Drawing.Color.White
        Me._authGroup.Controls.Add(Me._serverBox)
        Me._authGroup.Controls.Add(Me._databaseBox)
        Me._authGroup.Controls.Add(Me._serverLabel)
        Me._authGroup.Controls.Add(Me._closeButton)
        Me._authGroup.Location = New System.Drawing.Point(40, 175)
        Me._authGroup.Name = "_authGroup"
        Me._authGroup.Size = New System.Drawing.Size(400, 338)
        Me._authGroup.TabIndex = 129
        Me._authGroup.Text = "LOKASI DAN OUTPUT MONITORING"
        '
        '_serverBox
        '
        Me._serverBox.Location = New System.Drawing.Point(130, 95)
        Me._serverBox.Name = "_serverBox"
        Me._serverBox.Size = New System.Drawing.Size(225, 23)
        Me._serverBox.TabIndex = 141
        '
        '_databaseBox
        '
        Me._databaseBox.Location = New System.Drawing.Point(130, 230)
        Me._databaseBox.Name = "_databaseBox"
        Me._databaseBox.Size = New System.Drawing.Size(225, 23)
        Me._databaseBox.TabIndex = 17
        '
        '_serverLabel
        '
        Me._serverLabel.Location = New System.Drawing.Point(16, 97)
        Me._serverLabel.Name = "_serverLabel"
        Me._serverLabel.Size = New System.Drawing.Size(104, 20)
        Me._serverLabel.TabIndex = 142
        Me._serverLabel.Text = "Nama Lokasi"
        '
        '_closeButton
        '
        Me._closeButton.Location = New System.Drawing.Point(305, 62)
        Me._closeButton.Name = "_closeButton"
        Me._closeButton.Size = New System.Drawing.Size(80, 29)
        Me._closeButton.TabIndex = 6
        Me._closeButton.Text = "EDIT"
        '
        'MainForm4
        '
        Me.ClientSize = New System.Drawing.Size(1234, 661)
        Me.Controls.Add(Me._timeoutBox)
        Me.Controls.Add(Me._timeoutLabel)
        Me.Controls.Add(Me._userLabel)
        Me.Controls.Add(Me._passwordLabel)
        Me.Controls.Add(Me._statusLabel)
        Me.Controls.Add(Me._buttonPanel)
        Me.Controls.Add(Me._securityGroup)
        Me.Controls.Add(Me._featureGroup)
        Me.Controls.Add(Me._extrasGroup)
        Me.Controls.Add(Me._maintenanceGroup)
        Me.Controls.Add(Me._notifyGroup)
        Me.Controls.Add(Me._alertGroup)
        Me.Controls.Add(Me._targetGroup)
        Me.Controls.Add(Me._summaryGroup)
        Me.Controls.Add(Me._optionsGroup)
        Me.Controls.Add(Me._connectionGroup)
        Me.Controls.Add(Me._authGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "MainForm4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MainForm4"
        Me._buttonPanel.ResumeLayout(False)
        Me._securityGroup.ResumeLayout(False)
        Me._featureGroup.ResumeLayout(False)
        Me._extrasGroup.ResumeLayout(False)
        Me._maintenanceGroup.ResumeLayout(False)
        Me._notifyGroup.ResumeLayout(False)
        Me._alertGroup.ResumeLayout(False)
        Me._targetGroup.ResumeLayout(False)
        Me._summaryGroup.ResumeLayout(False)
        Me._optionsGroup.ResumeLayout(False)
        Me._connectionGroup.ResumeLayout(False)
        Me._authGroup.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
