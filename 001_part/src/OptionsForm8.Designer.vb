Partial Friend NotInheritable Class OptionsForm8
    Inherits System.Windows.Forms.Form

    Friend WithEvents _buttonPanel As Panel
    Friend WithEvents _browseButton As Button
    Public WithEvents _runButton As Button
    Public WithEvents _cancelButton As Button
    Public WithEvents _includeHeadersCheck As CheckBox
    Public WithEvents _filterGroup As GroupBox
    Public WithEvents _filterTextCheck As CheckBox
    Public WithEvents _filterDateCheck As CheckBox
    Public WithEvents _filterSizeCheck As CheckBox
    Public WithEvents _filterOwnerCheck As CheckBox
    Public WithEvents _filterHiddenCheck As CheckBox
    Public WithEvents _filterArchiveCheck As CheckBox
    Public WithEvents _filterSystemCheck As CheckBox
    Public WithEvents _columnGroup As GroupBox
    Public WithEvents _columnIdCheck As CheckBox
    Public WithEvents _columnNameCheck As CheckBox
    Public WithEvents _columnDateCheck As CheckBox
    Public WithEvents _columnSizeCheck As CheckBox
    Public WithEvents _columnTypeCheck As CheckBox
    Public WithEvents _columnOwnerCheck As CheckBox
    Public WithEvents _columnNotesCheck As CheckBox
    Public WithEvents _columnTagsCheck As CheckBox
    Public WithEvents _columnCountCheck As CheckBox
    Public WithEvents _columnPathCheck As CheckBox
    Public WithEvents _columnModifiedCheck As CheckBox
    Public WithEvents _columnCreatedCheck As CheckBox
    Public WithEvents _exportGroup As GroupBox
    Public WithEvents _exportCsvCheck As CheckBox
    Public WithEvents _exportXmlCheck As CheckBox
    Public WithEvents _exportJsonCheck As CheckBox
    Public WithEvents _exportHeaderCheck As CheckBox
    Public WithEvents _logGroup As GroupBox
    Public WithEvents _logErrorsCheck As CheckBox
    Public WithEvents _logWarningsCheck As CheckBox
    Public WithEvents _logVerboseCheck As CheckBox
    Public WithEvents _retryGroup As GroupBox
    Public WithEvents _retryOnceCheck As CheckBox
    Public WithEvents _retryTwiceCheck As CheckBox
    Public WithEvents _retryForeverCheck As CheckBox
    Public WithEvents _connectionGroup As GroupBox
    Public WithEvents _serverTextBox As TextBox
    Public WithEvents _databaseTextBox As TextBox
    Public WithEvents _userTextBox As TextBox
    Public WithEvents _passwordTextBox As TextBox
    Public WithEvents _portTextBox As TextBox
    Public WithEvents _serverLabel As Label
    Public WithEvents _databaseLabel As Label
    Public WithEvents _userLabel As Label
    Public WithEvents _passwordLabel As Label
    Public WithEvents _portLabel As Label
    Public WithEvents _mappingGroup As GroupBox
    Public WithEvents _sourceCombo As ComboBox
    Public WithEvents _targetCombo As ComboBox
    Public WithEvents _encodingCombo As ComboBox
    Public WithEvents _delimiterCombo As ComboBox
    Public WithEvents _qualifierCombo As ComboBox
    Public WithEvents _addMappingButton As Button
    Public WithEvents _removeMappingButton As Button

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Me.HelpTips = New System.Windows.Forms.ToolTip(Me._components)
        Me._summaryGroup = New System.Windows.Forms.GroupBox
        Me._totalTextBox = New System.Windows.Forms.TextBox
        Me._totalLabel = New System.Windows.Forms.Label
        Me._countTextBox = New System.Windows.Forms.TextBox
        Me._countLabel = New System.Windows.Forms.Label
        Me._averageTextBox = New System.Windows.Forms.TextBox
        Me._averageLabel = New System.Windows.Forms.Label
        Me._previewGroup = New System.Windows.Forms.GroupBox
        Me._previewButton = New System.Windows.Forms.Button
        Me._previewTextBox = New System.Windows.Forms.TextBox
        Me._filterTextBox = New System.Windows.Forms.TextBox
        Me._filterLabel = New System.Windows.Forms.Label
        Me._sortGroup = New System.Windows.Forms.GroupBox
        Me._sortAscendingRadio = New System.Windows.Forms.RadioButton
        Me._sortDescendingRadio = New System.Windows.Forms.RadioButton
        Me._pathTextBox = New System.Windows.Forms.TextBox
        Me._pathLabel = New System.Windows.Forms.Label
        Me._nameLabel = New System.Windows.Forms.Label
        Me._sizeLabel = New System.Windows.Forms.Label
        Me._dateLabel = New System.Windows.Forms.Label
        Me._buttonPanel = New System.Windows.Forms.Panel
        Me._browseButton = New System.Windows.Forms.Button
        Me._runButton = New System.Windows.Forms.Button
        Me._cancelButton = New System.Windows.Forms.Button
        Me._includeHeadersCheck = New System.Windows.Forms.CheckBox
        Me._filterGroup = New System.Windows.Forms.GroupBox
        Me._filterTextCheck = New System.Windows.Forms.CheckBox
        Me._filterDateCheck = New System.Windows.Forms.CheckBox
        Me._filterSizeCheck = New System.Windows.Forms.CheckBox
        Me._filterOwnerCheck = New System.Windows.Forms.CheckBox
        Me._filterHiddenCheck = New System.Windows.Forms.CheckBox
        Me._filterArchiveCheck = New System.Windows.Forms.CheckBox
        Me._filterSystemCheck = New System.Windows.Forms.CheckBox
        Me._columnGroup = New System.Windows.Forms.GroupBox
        Me._columnIdCheck = New System.Windows.Forms.CheckBox
        Me._columnNameCheck = New System.Windows.Forms.CheckBox
        Me._columnDateCheck = New System.Windows.Forms.CheckBox
        Me._columnSizeCheck = New System.Windows.Forms.CheckBox
        Me._columnTypeCheck = New System.Windows.Forms.CheckBox
        Me._columnOwnerCheck = New System.Windows.Forms.CheckBox
        Me._columnNotesCheck = New System.Windows.Forms.CheckBox
        Me._columnTagsCheck = New System.Windows.Forms.CheckBox
        Me._columnCountCheck = New System.Windows.Forms.CheckBox
        Me._columnPathCheck = New System.Windows.Forms.CheckBox
        Me._columnModifiedCheck = New System.Windows.Forms.CheckBox
        Me._columnCreatedCheck = New System.Windows.Forms.CheckBox
        Me._exportGroup = New System.Windows.Forms.GroupBox
        Me._exportCsvCheck = New System.Windows.Forms.CheckBox
        Me._exportXmlCheck = New System.Windows.Forms.CheckBox
        Me._exportJsonCheck = New System.Windows.Forms.CheckBox
        Me._exportHeaderCheck = New System.Windows.Forms.CheckBox
        Me._logGroup = New System.Windows.Forms.GroupBox
        Me._logErrorsCheck = New System.Windows.Forms.CheckBox
        Me._logWarningsCheck = New System.Windows.Forms.CheckBox
        Me._logVerboseCheck = New System.Windows.Forms.CheckBox
        Me._retryGroup = New System.Windows.Forms.GroupBox
        Me._retryOnceCheck = New System.Windows.Forms.CheckBox
        Me._retryTwiceCheck = New System.Windows.Forms.CheckBox
        Me._retryForeverCheck = New System.Windows.Forms.CheckBox
        Me._connectionGroup = New System.Windows.Forms.GroupBox
        Me._serverTextBox = New System.Windows.Forms.TextBox
        Me._serverLabel = New System.Windows.Forms.Label
        Me._databaseTextBox = New System.Windows.Forms.TextBox
        Me._databaseLabel = New System.Windows.Forms.Label
        Me._userTextBox = New System.Windows.Forms.TextBox
        Me._userLabel = New System.Windows.Forms.Label
        Me._passwordTextBox = New System.Windows.Forms.TextBox
        Me._passwordLabel = New System.Windows.Forms.Label
        Me._portTextBox = New System.Windows.Forms.TextBox
        Me._portLabel = New System.Windows.Forms.Label
        Me._mappingGroup = New System.Windows.Forms.GroupBox
        Me._sourceCombo = New System.Windows.Forms.ComboBox
        Me._sourceLabel = New System.Windows.Forms.Label
        Me._targetCombo = New System.Windows.Forms.ComboBox
        Me._mappingLabel = New System.Windows.Forms.Label
        Me._encodingCombo = New System.Windows.Forms.ComboBox
        Me._encodingLabel = New System.Windows.Forms.Label
        Me._delimiterCombo = New System.Windows.Forms.ComboBox
        Me._delimiterLabel = New System.Windows.Forms.Label
        Me._qualifierCombo = New System.Windows.Forms.ComboBox
        Me._qualifierLabel = New System.Windows.Forms.Label
        Me._moveUpButton = New System.Windows.Forms.Button
        Me._moveDownButton = New System.Windows.Forms.Button
        Me._addMappingButton = New System.Windows.Forms.Button
        Me._removeMappingButton = New System.Windows.Forms.Button
        Me._optionsGroup = New System.Windows.Forms.GroupBox
        Me._trimValuesCheck = New System.Windows.Forms.CheckBox
        Me._skipBlankCheck = New System.Windows.Forms.CheckBox
        Me.SourcePicker = New System.Windows.Forms.OpenFileDialog
        Me._summaryGroup.SuspendLayout()
        Me._previewGroup.SuspendLayout()
        Me._sortGroup.SuspendLayout()
        Me._buttonPanel.SuspendLayout()
        Me._filterGroup.SuspendLayout()
        Me._columnGroup.SuspendLayout()
        Me._exportGroup.SuspendLayout()
        Me._logGroup.SuspendLayout()
        Me._retryGroup.SuspendLayout()
        Me._connectionGroup.SuspendLayout()
        Me._mappingGroup.SuspendLayout()
        Me._optionsGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        '_summaryGroup
        '
        Me._summaryGroup.Controls.Add(Me._totalTextBox)
        Me._summaryGroup.Controls.Add(Me._totalLabel)
        Me._summaryGroup.Controls.Add(Me._countTextBox)
        Me._summaryGroup.Controls.Add(Me._countLabel)
        Me._summaryGroup.Controls.Add(Me._averageTextBox)
        Me._summaryGroup.Controls.Add(Me._averageLabel)
        Me._summaryGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._summaryGroup.Location = New System.Drawing.Point(40, 40)
        Me._summaryGroup.Name = "_summaryGroup"
        Me._summaryGroup.Size = New System.Drawing.Size(400, 130)
        Me._summaryGroup.TabIndex = 128
        Me._summaryGroup.Text = StringTable.GetString(-1176781832)
        '
        '_totalTextBox
        '
        Me._totalTextBox.Location = New System.Drawing.Point(80, 24)
        Me._totalTextBox.Name = "_totalTextBox"
        Me._totalTextBox.Size = New System.Drawing.Size(233, 16)
        Me._totalTextBox.TabIndex = 78
        '
        '_totalLabel
        '
        Me._totalLabel.Location = New System.Drawing.Point(16, 27)
        Me._totalLabel.Name = "_totalLabel"
        Me._totalLabel.Size = New System.Drawing.Size(57, 21)
        Me._totalLabel.TabIndex = 80
        Me._totalLabel.Text = StringTable.GetString(-1176783636)
        '
        '_countTextBox
        '
        Me._countTextBox.Location = New System.Drawing.Point(80, 57)
        Me._countTextBox.Name = "_countTextBox"
        Me._countTextBox.Size = New System.Drawing.Size(233, 16)
        Me._countTextBox.TabIndex = 76
        '
        '_countLabel
        '
        Me._countLabel.Location = New System.Drawing.Point(16, 60)
        Me._countLabel.Name = "_countLabel"
        Me._countLabel.Size = New System.Drawing.Size(49, 17)
        Me._countLabel.TabIndex = 79
        Me._countLabel.Text = StringTable.GetString(-1176783816)
        '
        '_averageTextBox
        '
        Me._averageTextBox.Location = New System.Drawing.Point(80, 90)
        Me._averageTextBox.Name = "_averageTextBox"
        Me._averageTextBox.Size = New System.Drawing.Size(233, 16)
        Me._averageTextBox.TabIndex = 77
        '
        '_averageLabel
        '
        Me._averageLabel.Location = New System.Drawing.Point(16, 93)
        Me._averageLabel.Name = "_averageLabel"
        Me._averageLabel.Size = New System.Drawing.Size(49, 17)
        Me._averageLabel.TabIndex = 81
        Me._averageLabel.Text = StringTable.GetString(-1176789156)
        '
        '_previewGroup
        '
        Me._previewGroup.Controls.Add(Me._previewButton)
        Me._previewGroup.Controls.Add(Me._previewTextBox)
        Me._previewGroup.Controls.Add(Me._filterTextBox)
        Me._previewGroup.Controls.Add(Me._filterLabel)
        Me._previewGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._previewGroup.Location = New System.Drawing.Point(40, 176)
        Me._previewGroup.Name = "_previewGroup"
        Me._previewGroup.Size = New System.Drawing.Size(400, 98)
        Me._previewGroup.TabIndex = 75
        Me._previewGroup.Text = StringTable.GetString(-1176783387)
        '
        '_previewButton
        '
        Me._previewButton.FlatAppearance.BorderSize = 0
        Me._previewButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._previewButton.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._previewButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._previewButton.Location = New System.Drawing.Point(8, 18)
        Me._previewButton.Name = "_previewButton"
        Me._previewButton.Size = New System.Drawing.Size(80, 29)
        Me._previewButton.TabIndex = 80
        Me._previewButton.Text = StringTable.GetString(-1176783411)
        '
        '_previewTextBox
        '
        Me._previewTextBox.Location = New System.Drawing.Point(130, 24)
        Me._previewTextBox.Name = "_previewTextBox"
        Me._previewTextBox.Size = New System.Drawing.Size(209, 23)
        Me._previewTextBox.TabIndex = 77
        '
        '_filterTextBox
        '
        Me._filterTextBox.Location = New System.Drawing.Point(130, 57)
        Me._filterTextBox.Name = "_filterTextBox"
        Me._filterTextBox.Size = New System.Drawing.Size(209, 23)
        Me._filterTextBox.TabIndex = 78
        '
        '_filterLabel
        '
        Me._filterLabel.Location = New System.Drawing.Point(24, 60)
        Me._filterLabel.Name = "_filterLabel"
        Me._filterLabel.Size = New System.Drawing.Size(49, 21)
        Me._filterLabel.TabIndex = 79
        Me._filterLabel.Text = StringTable.GetString(-1176782003)
        '
        '_sortGroup
        '
        Me._sortGroup.Controls.Add(Me._sortAscendingRadio)
        Me._sortGroup.Controls.Add(Me._sortDescendingRadio)
        Me._sortGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._sortGroup.Location = New System.Drawing.Point(40, 280)
        Me._sortGroup.Name = "_sortGroup"
        Me._sortGroup.Size = New System.Drawing.Size(400, 57)
        Me._sortGroup.TabIndex = 71
        Me._sortGroup.Text = StringTable.GetString(-1176783430)
        '
        '_sortAscendingRadio
        '
        Me._sortAscendingRadio.Location = New System.Drawing.Point(24, 24)
        Me._sortAscendingRadio.Name = "_sortAscendingRadio"
        Me._sortAscendingRadio.Size = New System.Drawing.Size(80, 20)
        Me._sortAscendingRadio.TabIndex = 73
        Me._sortAscendingRadio.Text = StringTable.GetString(-1176783544)
        '
        '_sortDescendingRadio
        '
        Me._sortDescendingRadio.Location = New System.Drawing.Point(104, 24)
        Me._sortDescendingRadio.Name = "_sortDescendingRadio"
        Me._sortDescendingRadio.Size = New System.Drawing.Size(80, 20)
        Me._sortDescendingRadio.TabIndex = 72
        Me._sortDescendingRadio.Text = StringTable.GetString(-1176783500)
        '
        '_pathTextBox
        '
        Me._pathTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._pathTextBox.Location = New System.Drawing.Point(1056, 9)
        Me._pathTextBox.Name = "_pathTextBox"
        Me._pathTextBox.Size = New System.Drawing.Size(89, 20)
        Me._pathTextBox.TabIndex = 0
        Me._pathTextBox.Visible = False
        '
        '_pathLabel
        '
        Me._pathLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._pathLabel.Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pathLabel.Location = New System.Drawing.Point(959, 9)
        Me._pathLabel.Name = "_pathLabel"
        Me._pathLabel.Size = New System.Drawing.Size(17, 17)
        Me._pathLabel.TabIndex = 4
        Me._pathLabel.Visible = False
        '
        '_nameLabel
        '
        Me._nameLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._nameLabel.Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._nameLabel.Location = New System.Drawing.Point(975, 9)
        Me._nameLabel.Name = "_nameLabel"
        Me._nameLabel.Size = New System.Drawing.Size(17, 17)
        Me._nameLabel.TabIndex = 3
        Me._nameLabel.Visible = False
        '
        '_sizeLabel
        '
        Me._sizeLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._sizeLabel.Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._sizeLabel.Location = New System.Drawing.Point(991, 9)
        Me._sizeLabel.Name = "_sizeLabel"
        Me._sizeLabel.Size = New System.Drawing.Size(17, 17)
        Me._sizeLabel.TabIndex = 2
        Me._sizeLabel.Visible = False
        '
        '_dateLabel
        '
        Me._dateLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._dateLabel.Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._dateLabel.Location = New System.Drawing.Point(1007, 9)
        Me._dateLabel.Name = "_dateLabel"
        Me._dateLabel.Size = New System.Drawing.Size(17, 17)
        Me._dateLabel.TabIndex = 1
        Me._dateLabel.Visible = False
        '
        '_buttonPanel
        '
        Me._buttonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._buttonPanel.Controls.Add(Me._browseButton)
        Me._buttonPanel.Controls.Add(Me._runButton)
        Me._buttonPanel.Controls.Add(Me._cancelButton)
        Me._buttonPanel.Controls.Add(Me._includeHeadersCheck)
        Me._buttonPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me._buttonPanel.Location = New System.Drawing.Point(0, 592)
        Me._buttonPanel.Name = "_buttonPanel"
        Me._buttonPanel.Size = New System.Drawing.Size(1234, 69)
        Me._buttonPanel.TabIndex = 92
        '
        '_browseButton
        '
        Me._browseButton.FlatAppearance.BorderSize = 0
        Me._browseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._browseButton.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!)
        Me._browseButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._browseButton.Image = Resources2.GetBitmap39()
        Me._browseButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._browseButton.Location = New System.Drawing.Point(322, 10)
        Me._browseButton.Name = "_browseButton"
        Me._browseButton.Size = New System.Drawing.Size(150, 46)
        Me._browseButton.TabIndex = 123
        Me._browseButton.Text = StringTable.GetString(-1176785091)
        Me._browseButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        '_runButton
        '
        Me._runButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._runButton.FlatAppearance.BorderSize = 0
        Me._runButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._runButton.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._runButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._runButton.Image = Resources2.GetBitmap43()
        Me._runButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._runButton.Location = New System.Drawing.Point(10, 10)
        Me._runButton.Name = "_runButton"
        Me._runButton.Size = New System.Drawing.Size(150, 46)
        Me._runButton.TabIndex = 68
        Me._runButton.Text = StringTable.GetString(-1176783265)
        '
        '_cancelButton
        '
        Me._cancelButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._cancelButton.FlatAppearance.BorderSize = 0
        Me._cancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._cancelButton.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cancelButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._cancelButton.Location = New System.Drawing.Point(166, 10)
        Me._cancelButton.Name = "_cancelButton"
        Me._cancelButton.Size = New System.Drawing.Size(150, 46)
        Me._cancelButton.TabIndex = 67
        Me._cancelButton.Text = StringTable.GetString(-1176783352)
        '
        '_includeHeadersCheck
        '
        Me._includeHeadersCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._includeHeadersCheck.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._includeHeadersCheck.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._includeHeadersCheck.Location = New System.Drawing.Point(716, 25)
        Me._includeHeadersCheck.Name = "_includeHeadersCheck"
        Me._includeHeadersCheck.Size = New System.Drawing.Size(145, 29)
        Me._includeHeadersCheck.TabIndex = 65
        Me._includeHeadersCheck.Text = StringTable.GetString(-1176782858)
        '
        '_filterGroup
        '
        Me._filterGroup.Controls.Add(Me._filterTextCheck)
        Me._filterGroup.Controls.Add(Me._filterDateCheck)
        Me._filterGroup.Controls.Add(Me._filterSizeCheck)
        Me._filterGroup.Controls.Add(Me._filterOwnerCheck)
        Me._filterGroup.Controls.Add(Me._filterHiddenCheck)
        Me._filterGroup.Controls.Add(Me._filterArchiveCheck)
        Me._filterGroup.Controls.Add(Me._filterSystemCheck)
        Me._filterGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
        Me._filterGroup.Location = New System.Drawing.Point(446, 184)
        Me._filterGroup.Name = "_filterGroup"
        Me._filterGroup.Size = New System.Drawing.Size(400, 104)
        Me._filterGroup.TabIndex = 133
        Me._filterGroup.Text = StringTable.GetString(-1176784378)
        '
        '_filterTextCheck
        '
        Me._filterTextCheck.Location = New System.Drawing.Point(16, 32)
        Me._filterTextCheck.Name = "_filterTextCheck"
        Me._filterTextCheck.Size = New System.Drawing.Size(90, 27)
        Me._filterTextCheck.TabIndex = 51
        Me._filterTextCheck.Text = StringTable.GetString(-1176783904)
        '
        '_filterDateCheck
        '
        Me._filterDateCheck.Location = New System.Drawing.Point(112, 32)
        Me._filterDateCheck.Name = "_filterDateCheck"
        Me._filterDateCheck.Size = New System.Drawing.Size(73, 23)
        Me._filterDateCheck.TabIndex = 49
        Me._filterDateCheck.Text = StringTable.GetString(-1176783954)
        '
        '_filterSizeCheck
        '
        Me._filterSizeCheck.Location = New System.Drawing.Point(208, 30)
        Me._filterSizeCheck.Name = "_filterSizeCheck"
        Me._filterSizeCheck.Size = New System.Drawing.Size(89, 23)
        Me._filterSizeCheck.TabIndex = 50
        Me._filterSizeCheck.Text = StringTable.GetString(-1176783921)
        '
        '_filterOwnerCheck
        '
        Me._filterOwnerCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._filterOwnerCheck.Location = New System.Drawing.Point(304, 29)
        Me._filterOwnerCheck.Name = "_filterOwnerCheck"
        Me._filterOwnerCheck.Size = New System.Drawing.Size(73, 23)
        Me._filterOwnerCheck.TabIndex = 47
        Me._filterOwnerCheck.Text = StringTable.GetString(-1176784018)
        '
        '_filterHiddenCheck
        '
        Me._filterHiddenCheck.Location = New System.Drawing.Point(16, 63)
        Me._filterHiddenCheck.Name = "_filterHiddenCheck"
        Me._filterHiddenCheck.Size = New System.Drawing.Size(89, 23)
        Me._filterHiddenCheck.TabIndex = 48
        Me._filterHiddenCheck.Text = StringTable.GetString(-1176783988)
        '
        '_filterArchiveCheck
        '
        Me._filterArchiveCheck.Location = New System.Drawing.Point(112, 63)
        Me._filterArchiveCheck.Name = "_filterArchiveCheck"
        Me._filterArchiveCheck.Size = New System.Drawing.Size(81, 23)
        Me._filterArchiveCheck.TabIndex = 45
        Me._filterArchiveCheck.Text = StringTable.GetString(-1176784084)
        '
        '_filterSystemCheck
        '
        Me._filterSystemCheck.Location = New System.Drawing.Point(208, 63)
        Me._filterSystemCheck.Name = "_filterSystemCheck"
        Me._filterSystemCheck.Size = New System.Drawing.Size(65, 23)
        Me._filterSystemCheck.TabIndex = 46
        Me._filterSystemCheck.Text = StringTable.GetString(-1176784053)
        '
        '_columnGroup
        '
        Me._columnGroup.Controls.Add(Me._columnIdCheck)
        Me._columnGroup.Controls.Add(Me._columnNameCheck)
        Me._columnGroup.Controls.Add(Me._columnDateCheck)
        Me._columnGroup.Controls.Add(Me._columnSizeCheck)
        Me._columnGroup.Controls.Add(Me._columnTypeCheck)
        Me._columnGroup.Controls.Add(Me._columnOwnerCheck)
        Me._columnGroup.Controls.Add(Me._columnNotesCheck)
        Me._columnGroup.Controls.Add(Me._columnTagsCheck)
        Me._columnGroup.Controls.Add(Me._columnCountCheck)
        Me._columnGroup.Controls.Add(Me._columnPathCheck)
        Me._columnGroup.Controls.Add(Me._columnModifiedCheck)
        Me._columnGroup.Controls.Add(Me._columnCreatedCheck)
        Me._columnGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
        Me._columnGroup.Location = New System.Drawing.Point(446, 40)
        Me._columnGroup.Name = "_columnGroup"
        Me._columnGroup.Size = New System.Drawing.Size(400, 138)
        Me._columnGroup.TabIndex = 132
        Me._columnGroup.Text = StringTable.GetString(-1176784067)
        '
        '_columnIdCheck
        '
        Me._columnIdCheck.FlatAppearance.BorderSize = 0
        Me._columnIdCheck.Location = New System.Drawing.Point(16, 32)
        Me._columnIdCheck.Name = "_columnIdCheck"
        Me._columnIdCheck.Size = New System.Drawing.Size(90, 27)
        Me._columnIdCheck.TabIndex = 34
        Me._columnIdCheck.Text = StringTable.GetString(-1176793616)
        '
        '_columnNameCheck
        '
        Me._columnNameCheck.FlatAppearance.BorderSize = 0
        Me._columnNameCheck.Location = New System.Drawing.Point(112, 32)
        Me._columnNameCheck.Name = "_columnNameCheck"
        Me._columnNameCheck.Size = New System.Drawing.Size(90, 27)
        Me._columnNameCheck.TabIndex = 40
        Me._columnNameCheck.Text = StringTable.GetString(-1176793967)
        '
        '_columnDateCheck
        '
        Me._columnDateCheck.FlatAppearance.BorderSize = 0
        Me._columnDateCheck.Location = New System.Drawing.Point(208, 32)
        Me._columnDateCheck.Name = "_columnDateCheck"
        Me._columnDateCheck.Size = New System.Drawing.Size(90, 27)
        Me._columnDateCheck.TabIndex = 37
        Me._columnDateCheck.Text = StringTable.GetString(-1176794054)
        '
        '_columnSizeCheck
        '
        Me._columnSizeCheck.FlatAppearance.BorderSize = 0
        Me._columnSizeCheck.Location = New System.Drawing.Point(304, 32)
        Me._columnSizeCheck.Name = "_columnSizeCheck"
        Me._columnSizeCheck.Size = New System.Drawing.Size(90, 27)
        Me._columnSizeCheck.TabIndex = 35
        Me._columnSizeCheck.Text = StringTable.GetString(-1176793883)
        '
        '_columnTypeCheck
        '
        Me._columnTypeCheck.FlatAppearance.BorderSize = 0
        Me._columnTypeCheck.Location = New System.Drawing.Point(16, 63)
        Me._columnTypeCheck.Name = "_columnTypeCheck"
        Me._columnTypeCheck.Size = New System.Drawing.Size(90, 27)
        Me._columnTypeCheck.TabIndex = 43
        Me._columnTypeCheck.Text = StringTable.GetString(-1176793862)
        '
        '_columnOwnerCheck
        '
        Me._columnOwnerCheck.FlatAppearance.BorderSize = 0
        Me._columnOwnerCheck.Location = New System.Drawing.Point(112, 63)
        Me._columnOwnerCheck.Name = "_columnOwnerCheck"
        Me._columnOwnerCheck.Size = New System.Drawing.Size(90, 27)
        Me._columnOwnerCheck.TabIndex = 41
        Me._columnOwnerCheck.Text = StringTable.GetString(-1176793921)
        '
        '_columnNotesCheck
        '
        Me._columnNotesCheck.FlatAppearance.BorderSize = 0
        Me._columnNotesCheck.Location = New System.Drawing.Point(208, 63)
        Me._columnNotesCheck.Name = "_columnNotesCheck"
        Me._columnNotesCheck.Size = New System.Drawing.Size(90, 27)
        Me._columnNotesCheck.TabIndex = 36
        Me._columnNotesCheck.Text = StringTable.GetString(-1176794085)
        '
        '_columnTagsCheck
        '
        Me._columnTagsCheck.FlatAppearance.BorderSize = 0
        Me._columnTagsCheck.Location = New System.Drawing.Point(304, 63)
        Me._columnTagsCheck.Name = "_columnTagsCheck"
        Me._columnTagsCheck.Size = New System.Drawing.Size(90, 27)
        Me._columnTagsCheck.TabIndex = 33
        Me._columnTagsCheck.Text = StringTable.GetString(-1176793646)
        '
        '_columnCountCheck
        '
        Me._columnCountCheck.FlatAppearance.BorderSize = 0
        Me._columnCountCheck.Location = New System.Drawing.Point(16, 96)
        Me._columnCountCheck.Name = "_columnCountCheck"
        Me._columnCountCheck.Size = New System.Drawing.Size(90, 27)
        Me._columnCountCheck.TabIndex = 38
        Me._columnCountCheck.Text = StringTable.GetString(-1176794022)
        '
        '_columnPathCheck
        '
        Me._columnPathCheck.FlatAppearance.BorderSize = 0
        Me._columnPathCheck.Location = New System.Drawing.Point(112, 96)
        Me._columnPathCheck.Name = "_columnPathCheck"
        Me._columnPathCheck.Size = New System.Drawing.Size(90, 27)
        Me._columnPathCheck.TabIndex = 42
        Me._columnPathCheck.Text = StringTable.GetString(-1176793891)
        '
        '_columnModifiedCheck
        '
        Me._columnModifiedCheck.FlatAppearance.BorderSize = 0
        Me._columnModifiedCheck.Location = New System.Drawing.Point(208, 96)
        Me._columnModifiedCheck.Name = "_columnModifiedCheck"
        Me._columnModifiedCheck.Size = New System.Drawing.Size(90, 27)
        Me._columnModifiedCheck.TabIndex = 39
        Me._columnModifiedCheck.Text = StringTable.GetString(-1176793986)
        '
        '_columnCreatedCheck
        '
        Me._columnCreatedCheck.FlatAppearance.BorderSize = 0
        Me._columnCreatedCheck.Location = New System.Drawing.Point(304, 96)
        Me._columnCreatedCheck.Name = "_columnCreatedCheck"
        Me._columnCreatedCheck.Size = New System.Drawing.Size(90, 27)
        Me._columnCreatedCheck.TabIndex = 32
        Me._columnCreatedCheck.Text = StringTable.GetString(-1176793679)
        '
        '_exportGroup
        '
        Me._exportGroup.Controls.Add(Me._exportCsvCheck)
        Me._exportGroup.Controls.Add(Me._exportXmlCheck)
        Me._exportGroup.Controls.Add(Me._exportJsonCheck)
        Me._exportGroup.Controls.Add(Me._exportHeaderCheck)
        Me._exportGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._exportGroup.Location = New System.Drawing.Point(446, 444)
        Me._exportGroup.Name = "_exportGroup"
        Me._exportGroup.Size = New System.Drawing.Size(400, 69)
        Me._exportGroup.TabIndex = 131
        Me._exportGroup.Text = StringTable.GetString(-1176793707)
        '
        '_exportCsvCheck
        '
        Me._exportCsvCheck.Location = New System.Drawing.Point(16, 28)
        Me._exportCsvCheck.Name = "_exportCsvCheck"
        Me._exportCsvCheck.Size = New System.Drawing.Size(97, 20)
        Me._exportCsvCheck.TabIndex = 70
        Me._exportCsvCheck.Text = StringTable.GetString(-1176793731)
        '
        '_exportXmlCheck
        '
        Me._exportXmlCheck.Location = New System.Drawing.Point(116, 28)
        Me._exportXmlCheck.Name = "_exportXmlCheck"
        Me._exportXmlCheck.Size = New System.Drawing.Size(89, 20)
        Me._exportXmlCheck.TabIndex = 69
        Me._exportXmlCheck.Text = StringTable.GetString(-1176793818)
        '
        '_exportJsonCheck
        '
        Me._exportJsonCheck.Location = New System.Drawing.Point(208, 28)
        Me._exportJsonCheck.Name = "_exportJsonCheck"
        Me._exportJsonCheck.Size = New System.Drawing.Size(89, 20)
        Me._exportJsonCheck.TabIndex = 68
        Me._exportJsonCheck.Text = StringTable.GetString(-1176793855)
        '
        '_exportHeaderCheck
        '
        Me._exportHeaderCheck.Location = New System.Drawing.Point(299, 28)
        Me._exportHeaderCheck.Name = "_exportHeaderCheck"
        Me._exportHeaderCheck.Size = New System.Drawing.Size(97, 20)
        Me._exportHeaderCheck.TabIndex = 67
        Me._exportHeaderCheck.Text = StringTable.GetString(-1176793367)
        Me._exportHeaderCheck.Visible = False
        '
        '_logGroup
        '
        Me._logGroup.Controls.Add(Me._logErrorsCheck)
        Me._logGroup.Controls.Add(Me._logWarningsCheck)
        Me._logGroup.Controls.Add(Me._logVerboseCheck)
        Me._logGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._logGroup.Location = New System.Drawing.Point(446, 369)
        Me._logGroup.Name = "_logGroup"
        Me._logGroup.Size = New System.Drawing.Size(400, 69)
        Me._logGroup.TabIndex = 130
        Me._logGroup.Text = StringTable.GetString(-1176793399)
        '
        '_logErrorsCheck
        '
        Me._logErrorsCheck.Location = New System.Drawing.Point(16, 28)
        Me._logErrorsCheck.Name = "_logErrorsCheck"
        Me._logErrorsCheck.Size = New System.Drawing.Size(89, 20)
        Me._logErrorsCheck.TabIndex = 59
        Me._logErrorsCheck.Text = StringTable.GetString(-1176793423)
        '
        '_logWarningsCheck
        '
        Me._logWarningsCheck.Location = New System.Drawing.Point(112, 28)
        Me._logWarningsCheck.Name = "_logWarningsCheck"
        Me._logWarningsCheck.Size = New System.Drawing.Size(73, 20)
        Me._logWarningsCheck.TabIndex = 58
        Me._logWarningsCheck.Text = StringTable.GetString(-1176793453)
        '
        '_logVerboseCheck
        '
        Me._logVerboseCheck.Location = New System.Drawing.Point(192, 28)
        Me._logVerboseCheck.Name = "_logVerboseCheck"
        Me._logVerboseCheck.Size = New System.Drawing.Size(89, 20)
        Me._logVerboseCheck.TabIndex = 57
        Me._logVerboseCheck.Text = StringTable.GetString(-1176793482)
        '
        '_retryGroup
        '
        Me._retryGroup.Controls.Add(Me._retryOnceCheck)
        Me._retryGroup.Controls.Add(Me._retryTwiceCheck)
        Me._retryGroup.Controls.Add(Me._retryForeverCheck)
        Me._retryGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._retryGroup.Location = New System.Drawing.Point(446, 294)
        Me._retryGroup.Name = "_retryGroup"
        Me._retryGroup.Size = New System.Drawing.Size(400, 69)
        Me._retryGroup.TabIndex = 129
        Me._retryGroup.Text = StringTable.GetString(-1176793524)
        '
        '_retryOnceCheck
        '
        Me._retryOnceCheck.Location = New System.Drawing.Point(16, 28)
        Me._retryOnceCheck.Name = "_retryOnceCheck"
        Me._retryOnceCheck.Size = New System.Drawing.Size(89, 20)
        Me._retryOnceCheck.TabIndex = 55
        Me._retryOnceCheck.Text = StringTable.GetString(-1176793546)
        '
        '_retryTwiceCheck
        '
        Me._retryTwiceCheck.Location = New System.Drawing.Point(112, 28)
        Me._retryTwiceCheck.Name = "_retryTwiceCheck"
        Me._retryTwiceCheck.Size = New System.Drawing.Size(73, 20)
        Me._retryTwiceCheck.TabIndex = 54
        Me._retryTwiceCheck.Text = StringTable.GetString(-1176793592)
        '
        '_retryForeverCheck
        '
        Me._retryForeverCheck.Location = New System.Drawing.Point(192, 28)
        Me._retryForeverCheck.Name = "_retryForeverCheck"
        Me._retryForeverCheck.Size = New System.Drawing.Size(89, 20)
        Me._retryForeverCheck.TabIndex = 53
        Me._retryForeverCheck.Text = StringTable.GetString(-1176793109)
        '
        '_connectionGroup
        '
        Me._connectionGroup.Controls.Add(Me._serverTextBox)
        Me._connectionGroup.Controls.Add(Me._serverLabel)
        Me._connectionGroup.Controls.Add(Me._databaseTextBox)
        Me._connectionGroup.Controls.Add(Me._databaseLabel)
        Me._connectionGroup.Controls.Add(Me._userTextBox)
        Me._connectionGroup.Controls.Add(Me._userLabel)
        Me._connectionGroup.Controls.Add(Me._passwordTextBox)
        Me._connectionGroup.Controls.Add(Me._passwordLabel)
        Me._connectionGroup.Controls.Add(Me._portTextBox)
        Me._connectionGroup.Controls.Add(Me._portLabel)
        Me._connectionGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
        Me._connectionGroup.Location = New System.Drawing.Point(852, 260)
        Me._connectionGroup.Name = "_connectionGroup"
        Me._connectionGroup.Size = New System.Drawing.Size(330, 225)
        Me._connectionGroup.TabIndex = 136
        Me._connectionGroup.Text = StringTable.GetString(-1176784207)
        '
        '_serverTextBox
        '
        Me._serverTextBox.Location = New System.Drawing.Point(88, 43)
        Me._serverTextBox.Name = "_serverTextBox"
        Me._serverTextBox.Size = New System.Drawing.Size(209, 16)
        Me._serverTextBox.TabIndex = 10
        '
        '_serverLabel
        '
        Me._serverLabel.Location = New System.Drawing.Point(16, 45)
        Me._serverLabel.Name = "_serverLabel"
        Me._serverLabel.Size = New System.Drawing.Size(65, 23)
        Me._serverLabel.TabIndex = 13
        Me._serverLabel.Text = StringTable.GetString(-1176785790)
        '
        '_databaseTextBox
        '
        Me._databaseTextBox.Location = New System.Drawing.Point(88, 76)
        Me._databaseTextBox.Name = "_databaseTextBox"
        Me._databaseTextBox.Size = New System.Drawing.Size(209, 16)
        Me._databaseTextBox.TabIndex = 9
        '
        '_databaseLabel
        '
        Me._databaseLabel.Location = New System.Drawing.Point(16, 78)
        Me._databaseLabel.Name = "_databaseLabel"
        Me._databaseLabel.Size = New System.Drawing.Size(57, 23)
        Me._databaseLabel.TabIndex = 14
        Me._databaseLabel.Text = StringTable.GetString(-1176785773)
        '
        '_userTextBox
        '
        Me._userTextBox.Location = New System.Drawing.Point(88, 109)
        Me._userTextBox.Name = "_userTextBox"
        Me._userTextBox.Size = New System.Drawing.Size(209, 16)
        Me._userTextBox.TabIndex = 8
        '
        '_userLabel
        '
        Me._userLabel.Location = New System.Drawing.Point(17, 111)
        Me._userLabel.Name = "_userLabel"
        Me._userLabel.Size = New System.Drawing.Size(57, 23)
        Me._userLabel.TabIndex = 11
        Me._userLabel.Text = StringTable.GetString(-1176785819)
        '
        '_passwordTextBox
        '
        Me._passwordTextBox.Location = New System.Drawing.Point(88, 142)
        Me._passwordTextBox.Name = "_passwordTextBox"
        Me._passwordTextBox.Size = New System.Drawing.Size(209, 16)
        Me._passwordTextBox.TabIndex = 7
        '
        '_passwordLabel
        '
        Me._passwordLabel.Location = New System.Drawing.Point(16, 144)
        Me._passwordLabel.Name = "_passwordLabel"
        Me._passwordLabel.Size = New System.Drawing.Size(65, 23)
        Me._passwordLabel.TabIndex = 12
        Me._passwordLabel.Text = StringTable.GetString(-1176785802)
        '
        '_portTextBox
        '
        Me._portTextBox.Location = New System.Drawing.Point(88, 175)
        Me._portTextBox.Name = "_portTextBox"
        Me._portTextBox.Size = New System.Drawing.Size(209, 16)
        Me._portTextBox.TabIndex = 6
        '
        '_portLabel
        '
        Me._portLabel.Location = New System.Drawing.Point(17, 177)
        Me._portLabel.Name = "_portLabel"
        Me._portLabel.Size = New System.Drawing.Size(41, 23)
        Me._portLabel.TabIndex = 15
        Me._portLabel.Text = StringTable.GetString(-1176785850)
        '
        '_mappingGroup
        '
        Me._mappingGroup.Controls.Add(Me._sourceCombo)
        Me._mappingGroup.Controls.Add(Me._sourceLabel)
        Me._mappingGroup.Controls.Add(Me._targetCombo)
        Me._mappingGroup.Controls.Add(Me._mappingLabel)
        Me._mappingGroup.Controls.Add(Me._encodingCombo)
        Me._mappingGroup.Controls.Add(Me._encodingLabel)
        Me._mappingGroup.Controls.Add(Me._delimiterCombo)
        Me._mappingGroup.Controls.Add(Me._delimiterLabel)
        Me._mappingGroup.Controls.Add(Me._qualifierCombo)
        Me._mappingGroup.Controls.Add(Me._qualifierLabel)
        Me._mappingGroup.Controls.Add(Me._moveUpButton)
        Me._mappingGroup.Controls.Add(Me._moveDownButton)
        Me._mappingGroup.Controls.Add(Me._addMappingButton)
        Me._mappingGroup.Controls.Add(Me._removeMappingButton)
        Me._mappingGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
        Me._mappingGroup.Location = New System.Drawing.Point(852, 40)
        Me._mappingGroup.Name = "_mappingGroup"
        Me._mappingGroup.Size = New System.Drawing.Size(330, 214)
        Me._mappingGroup.TabIndex = 135
        Me._mappingGroup.Text = StringTable.GetString(-1176794973)
        '
        '_sourceCombo
        '
        Me._sourceCombo.Location = New System.Drawing.Point(88, 32)
        Me._sourceCombo.Name = "_sourceCombo"
        Me._sourceCombo.Size = New System.Drawing.Size(137, 23)
        Me._sourceCombo.TabIndex = 22
        '
        '_sourceLabel
        '
        Me._sourceLabel.Location = New System.Drawing.Point(16, 36)
        Me._sourceLabel.Name = "_sourceLabel"
        Me._sourceLabel.Size = New System.Drawing.Size(65, 23)
        Me._sourceLabel.TabIndex = 28
        Me._sourceLabel.Text = StringTable.GetString(-1176785790)
        '
        '_targetCombo
        '
        Me._targetCombo.Location = New System.Drawing.Point(88, 65)
        Me._targetCombo.Name = "_targetCombo"
        Me._targetCombo.Size = New System.Drawing.Size(137, 23)
        Me._targetCombo.TabIndex = 24
        '
        '_mappingLabel
        '
        Me._mappingLabel.Location = New System.Drawing.Point(16, 69)
        Me._mappingLabel.Name = "_mappingLabel"
        Me._mappingLabel.Size = New System.Drawing.Size(57, 23)
        Me._mappingLabel.TabIndex = 29
        Me._mappingLabel.Text = StringTable.GetString(-1176785773)
        '
        '_encodingCombo
        '
        Me._encodingCombo.Location = New System.Drawing.Point(88, 98)
        Me._encodingCombo.Name = "_encodingCombo"
        Me._encodingCombo.Size = New System.Drawing.Size(137, 23)
        Me._encodingCombo.TabIndex = 21
        '
        '_encodingLabel
        '
        Me._encodingLabel.Location = New System.Drawing.Point(16, 103)
        Me._encodingLabel.Name = "_encodingLabel"
        Me._encodingLabel.Size = New System.Drawing.Size(57, 23)
        Me._encodingLabel.TabIndex = 26
        Me._encodingLabel.Text = StringTable.GetString(-1176785819)
        '
        '_delimiterCombo
        '
        Me._delimiterCombo.Location = New System.Drawing.Point(88, 131)
        Me._delimiterCombo.Name = "_delimiterCombo"
        Me._delimiterCombo.Size = New System.Drawing.Size(137, 23)
        Me._delimiterCombo.TabIndex = 23
        '
        '_delimiterLabel
        '
        Me._delimiterLabel.Location = New System.Drawing.Point(17, 136)
        Me._delimiterLabel.Name = "_delimiterLabel"
        Me._delimiterLabel.Size = New System.Drawing.Size(65, 23)
        Me._delimiterLabel.TabIndex = 27
        Me._delimiterLabel.Text = StringTable.GetString(-1176785802)
        '
        '_qualifierCombo
        '
        Me._qualifierCombo.Location = New System.Drawing.Point(88, 164)
        Me._qualifierCombo.Name = "_qualifierCombo"
        Me._qualifierCombo.Size = New System.Drawing.Size(137, 23)
        Me._qualifierCombo.TabIndex = 25
        '
        '_qualifierLabel
        '
        Me._qualifierLabel.Location = New System.Drawing.Point(17, 166)
        Me._qualifierLabel.Name = "_qualifierLabel"
        Me._qualifierLabel.Size = New System.Drawing.Size(41, 23)
        Me._qualifierLabel.TabIndex = 30
        Me._qualifierLabel.Text = StringTable.GetString(-1176785850)
        '
        '_moveUpButton
        '
        Me._moveUpButton.FlatAppearance.BorderSize = 0
        Me._moveUpButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._moveUpButton.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._moveUpButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._moveUpButton.Location = New System.Drawing.Point(243, 27)
        Me._moveUpButton.Name = "_moveUpButton"
        Me._moveUpButton.Size = New System.Drawing.Size(80, 29)
        Me._moveUpButton.TabIndex = 20
        Me._moveUpButton.Text = StringTable.GetString(-1176783595)
        '
        '_moveDownButton
        '
        Me._moveDownButton.FlatAppearance.BorderSize = 0
        Me._moveDownButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._moveDownButton.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._moveDownButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._moveDownButton.Location = New System.Drawing.Point(243, 61)
        Me._moveDownButton.Name = "_moveDownButton"
        Me._moveDownButton.Size = New System.Drawing.Size(80, 29)
        Me._moveDownButton.TabIndex = 19
        Me._moveDownButton.Text = StringTable.GetString(-1176783595)
        '
        '_addMappingButton
        '
        Me._addMappingButton.FlatAppearance.BorderSize = 0
        Me._addMappingButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._addMappingButton.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._addMappingButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._addMappingButton.Location = New System.Drawing.Point(243, 126)
        Me._addMappingButton.Name = "_addMappingButton"
        Me._addMappingButton.Size = New System.Drawing.Size(80, 29)
        Me._addMappingButton.TabIndex = 18
        Me._addMappingButton.Text = StringTable.GetString(-1176783595)
        '
        '_removeMappingButton
        '
        Me._removeMappingButton.FlatAppearance.BorderSize = 0
        Me._removeMappingButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._removeMappingButton.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._removeMappingButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._removeMappingButton.Location = New System.Drawing.Point(243, 159)
        Me._removeMappingButton.Name = "_removeMappingButton"
        Me._removeMappingButton.Size = New System.Drawing.Size(80, 29)
        Me._removeMappingButton.TabIndex = 17
        Me._removeMappingButton.Text = StringTable.GetString(-1176783595)
        '
        '_optionsGroup
        '
        Me._optionsGroup.Controls.Add(Me._trimValuesCheck)
        Me._optionsGroup.Controls.Add(Me._skipBlankCheck)
        Me._optionsGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optionsGroup.Location = New System.Drawing.Point(852, 491)
        Me._optionsGroup.Name = "_optionsGroup"
        Me._optionsGroup.Size = New System.Drawing.Size(330, 60)
        Me._optionsGroup.TabIndex = 137
        Me._optionsGroup.Text = StringTable.GetString(-1176793091)
        '
        '_trimValuesCheck
        '
        Me._trimValuesCheck.Location = New System.Drawing.Point(16, 23)
        Me._trimValuesCheck.Name = "_trimValuesCheck"
        Me._trimValuesCheck.Size = New System.Drawing.Size(120, 20)
        Me._trimValuesCheck.TabIndex = 94
        Me._trimValuesCheck.Text = StringTable.GetString(-1176793202)
        '
        '_skipBlankCheck
        '
        Me._skipBlankCheck.Location = New System.Drawing.Point(142, 23)
        Me._skipBlankCheck.Name = "_skipBlankCheck"
        Me._skipBlankCheck.Size = New System.Drawing.Size(181, 20)
        Me._skipBlankCheck.TabIndex = 95
        Me._skipBlankCheck.Text = StringTable.GetString(-1176794981)
        '
        'OptionsForm8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1234, 661)
        Me.Controls.Add(Me._optionsGroup)
        Me.Controls.Add(Me._mappingGroup)
        Me.Controls.Add(Me._connectionGroup)
        Me.Controls.Add(Me._retryGroup)
        Me.Controls.Add(Me._logGroup)
        Me.Controls.Add(Me._exportGroup)
        Me.Controls.Add(Me._columnGroup)
        Me.Controls.Add(Me._filterGroup)
        Me.Controls.Add(Me._buttonPanel)
        Me.Controls.Add(Me._dateLabel)
        Me.Controls.Add(Me._sizeLabel)
        Me.Controls.Add(Me._nameLabel)
        Me.Controls.Add(Me._pathLabel)
        Me.Controls.Add(Me._pathTextBox)
        Me.Controls.Add(Me._sortGroup)
        Me.Controls.Add(Me._previewGroup)
        Me.Controls.Add(Me._summaryGroup)
        Me.Font = New System.Drawing.Font(StringTable.GetString(-1176785151), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "OptionsForm8"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = StringTable.GetString(-1176790912)
        Me._summaryGroup.ResumeLayout(False)
        Me._summaryGroup.PerformLayout()
        Me._previewGroup.ResumeLayout(False)
        Me._previewGroup.PerformLayout()
        Me._sortGroup.ResumeLayout(False)
        Me._buttonPanel.ResumeLayout(False)
        Me._filterGroup.ResumeLayout(False)
        Me._columnGroup.ResumeLayout(False)
        Me._exportGroup.ResumeLayout(False)
        Me._logGroup.ResumeLayout(False)
        Me._retryGroup.ResumeLayout(False)
        Me._connectionGroup.ResumeLayout(False)
        Me._connectionGroup.PerformLayout()
        Me._mappingGroup.ResumeLayout(False)
        Me._mappingGroup.PerformLayout()
        Me._optionsGroup.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
