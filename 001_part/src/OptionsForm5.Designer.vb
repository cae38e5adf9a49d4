Partial Friend NotInheritable Class OptionsForm5
    Inherits System.Windows.Forms.Form

    Friend WithEvents _buttonPanel As Panel
    Friend WithEvents _startButton As Button
    Public WithEvents _stopButton As Button
    Public WithEvents _queryButton As Button
    Public WithEvents _autoStartCheck As CheckBox
    Public WithEvents _pathGroup As GroupBox
    Public WithEvents _binaryPathBox As TextBox
    Public WithEvents _accountNameBox As TextBox
    Public WithEvents _passwordBox As TextBox
    Public WithEvents _dependenciesBox As TextBox
    Public WithEvents _loadOrderGroupBox As TextBox
    Public WithEvents _binaryPathLabel As Label
    Public WithEvents _accountLabel As Label
    Public WithEvents _passwordLabel As Label
    Public WithEvents _dependenciesLabel As Label
    Public WithEvents _loadOrderLabel As Label

    Public WithEvents _flagsGroup As GroupBox
    Public WithEvents KernelDriverCheck As CheckBox
    Public WithEvents FileSystemDriverCheck As CheckBox
    Public WithEvents Win32OwnProcessCheck As CheckBox
    Public WithEvents Win32ShareProcessCheck As CheckBox
    Public WithEvents InteractiveCheck As CheckBox
    Public WithEvents RecognizerCheck As CheckBox
    Public WithEvents ExtraTypeCheck As CheckBox
    Public WithEvents _controlsGroup As GroupBox
    Public WithEvents StopControlCheck As CheckBox
    Public WithEvents PauseControlCheck As CheckBox
    Public WithEvents ContinueControlCheck As CheckBox
    Public WithEvents ShutdownControlCheck As CheckBox
    Public WithEvents ParamChangeControlCheck As CheckBox
    Public WithEvents NetBindChangeCheck As CheckBox
    Public WithEvents NetBindDisableCheck As CheckBox
    Public WithEvents NetBindEnableCheck As CheckBox
    Public WithEvents HardwareProfileCheck As CheckBox
    Public WithEvents PowerEventCheck As CheckBox
    Public WithEvents SessionChangeCheck As CheckBox
    Public WithEvents PreShutdownCheck As CheckBox
    Public WithEvents _accessGroup As GroupBox
    Public WithEvents QueryAccessCheck As CheckBox
    Public WithEvents ChangeConfigAccessCheck As CheckBox
    Public WithEvents StartAccessCheck As CheckBox
    Public WithEvents StopAccessCheck As CheckBox
    Public WithEvents _rightsGroup As GroupBox
    Public WithEvents ReadRightsCheck As CheckBox
    Public WithEvents WriteRightsCheck As CheckBox
    Public WithEvents ExecuteRightsCheck As CheckBox
    Public WithEvents _errorGroup As GroupBox
    Public WithEvents ErrorIgnoreCheck As CheckBox
    Public WithEvents ErrorNormalCheck As CheckBox
    Public WithEvents ErrorSevereCheck As CheckBox
    Public WithEvents _pathInputGroup As GroupBox
    Public WithEvents ServicePathBox As TextBox
    Public WithEvents ServiceArgsBox As TextBox
    Public WithEvents ServiceHostBox As TextBox
    Public WithEvents ServicePortBox As TextBox
    Public WithEvents ServiceTimeoutBox As TextBox
    Public WithEvents ServicePathLabel As Label
    Public WithEvents ServiceArgsLabel As Label
    Public WithEvents ServiceHostLabel As Label
    Public WithEvents ServicePortLabel As Label
    Public WithEvents ServiceTimeoutLabel As Label

    Public WithEvents _dropdownGroup As GroupBox

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Me.InfoToolTip = New System.Windows.Forms.ToolTip(Me._components)
        Me._pathGroup = New System.Windows.Forms.GroupBox
        Me._binaryPathBox = New System.Windows.Forms.TextBox
        Me._binaryPathLabel = New System.Windows.Forms.Label
        Me._accountNameBox = New System.Windows.Forms.TextBox
        Me._accountLabel = New System.Windows.Forms.Label
        Me._passwordBox = New System.Windows.Forms.TextBox
        Me._passwordLabel = New System.Windows.Forms.Label
        Me._dependenciesBox = New System.Windows.Forms.TextBox
        Me._dependenciesLabel = New System.Windows.Forms.Label
        Me._loadOrderGroupBox = New System.Windows.Forms.TextBox
        Me._loadOrderLabel = New System.Windows.Forms.Label
        Me.ServiceGroup = New System.Windows.Forms.GroupBox
        Me.ServiceNameBox = New System.Windows.Forms.TextBox
        Me.ServiceNameLabel = New System.Windows.Forms.Label
        Me.DisplayNameBox = New System.Windows.Forms.TextBox
        Me.DisplayNameLabel = New System.Windows.Forms.Label
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.StartTypeLabel = New System.Windows.Forms.Label
        Me.ErrorControlLabel = New System.Windows.Forms.Label
        Me._buttonPanel = New System.Windows.Forms.Panel
        Me._startButton = New System.Windows.Forms.Button
        Me._stopButton = New System.Windows.Forms.Button
        Me._queryButton = New System.Windows.Forms.Button
        Me._autoStartCheck = New System.Windows.Forms.CheckBox
        Me._flagsGroup = New System.Windows.Forms.GroupBox
        Me.KernelDriverCheck = New System.Windows.Forms.CheckBox
        Me.FileSystemDriverCheck = New System.Windows.Forms.CheckBox
        Me.Win32OwnProcessCheck = New System.Windows.Forms.CheckBox
        Me.Win32ShareProcessCheck = New System.Windows.Forms.CheckBox
        Me.InteractiveCheck = New System.Windows.Forms.CheckBox
        Me.RecognizerCheck = New System.Windows.Forms.CheckBox
        Me.ExtraTypeCheck = New System.Windows.Forms.CheckBox
        Me._controlsGroup = New System.Windows.Forms.GroupBox
        Me.StopControlCheck = New System.Windows.Forms.CheckBox
        Me.PauseControlCheck = New System.Windows.Forms.CheckBox
        Me.ContinueControlCheck = New System.Windows.Forms.CheckBox
        Me.ShutdownControlCheck = New System.Windows.Forms.CheckBox
        Me.ParamChangeControlCheck = New System.Windows.Forms.CheckBox
        Me.NetBindChangeCheck = New System.Windows.Forms.CheckBox
        Me.NetBindDisableCheck = New System.Windows.Forms.CheckBox
        Me.NetBindEnableCheck = New System.Windows.Forms.CheckBox
        Me.HardwareProfileCheck = New System.Windows.Forms.CheckBox
        Me.PowerEventCheck = New System.Windows.Forms.CheckBox
        Me.SessionChangeCheck = New System.Windows.Forms.CheckBox
        Me.PreShutdownCheck = New System.Windows.Forms.CheckBox
        Me._accessGroup = New System.Windows.Forms.GroupBox
        Me.QueryAccessCheck = New System.Windows.Forms.CheckBox
        Me.ChangeConfigAccessCheck = New System.Windows.Forms.CheckBox
        Me.StartAccessCheck = New System.Windows.Forms.CheckBox
        Me.StopAccessCheck = New System.Windows.Forms.CheckBox
        Me._rightsGroup = New System.Windows.Forms.GroupBox
        Me.ReadRightsCheck = New System.Windows.Forms.CheckBox
        Me.WriteRightsCheck = New System.Windows.Forms.CheckBox
        Me.ExecuteRightsCheck = New System.Windows.Forms.CheckBox
        Me._errorGroup = New System.Windows.Forms.GroupBox
        Me.ErrorIgnoreCheck = New System.Windows.Forms.CheckBox
        Me.ErrorNormalCheck = New System.Windows.Forms.CheckBox
        Me.ErrorSevereCheck = New System.Windows.Forms.CheckBox
        Me._pathInputGroup = New System.Windows.Forms.GroupBox
        Me.ServicePathBox = New System.Windows.Forms.TextBox
        Me.ServicePathLabel = New System.Windows.Forms.Label
        Me.ServiceArgsBox = New System.Windows.Forms.TextBox
        Me.ServiceArgsLabel = New System.Windows.Forms.Label
        Me.ServiceHostBox = New System.Windows.Forms.TextBox
        Me.ServiceHostLabel = New System.Windows.Forms.Label
        Me.ServicePortBox = New System.Windows.Forms.TextBox
        Me.ServicePortLabel = New System.Windows.Forms.Label
        Me.ServiceTimeoutBox = New System.Windows.Forms.TextBox
        Me.ServiceTimeoutLabel = New System.Windows.Forms.Label
        Me._dropdownGroup = New System.Windows.Forms.GroupBox
        Me.StartModeCombo = New System.Windows.Forms.ComboBox
        Me.ServiceInfoLabel = New System.Windows.Forms.Label
        Me.ServiceTypeCombo = New System.Windows.Forms.ComboBox
        Me.DependencyInfoLabel = New System.Windows.Forms.Label
        Me.ErrorControlCombo = New System.Windows.Forms.ComboBox
        Me.ControlInfoLabel = New System.Windows.Forms.Label
        Me.LoadOrderCombo = New System.Windows.Forms.ComboBox
        Me.AccessInfoLabel = New System.Windows.Forms.Label
        Me.ServerCombo = New System.Windows.Forms.ComboBox
        Me.ErrorInfoLabel = New System.Windows.Forms.Label
        Me._applyButton = New System.Windows.Forms.Button
        Me._refreshButton = New System.Windows.Forms.Button
        Me._browseButton = New System.Windows.Forms.Button
        Me._closeButton = New System.Windows.Forms.Button
        Me._optionsGroup = New System.Windows.Forms.GroupBox
        Me.AutoRefreshCheck = New System.Windows.Forms.CheckBox
        Me.ConfirmChangesCheck = New System.Windows.Forms.CheckBox
        Me._pathGroup.SuspendLayout()
        Me.ServiceGroup.SuspendLayout()
        Me._buttonPanel.SuspendLayout()
        Me._flagsGroup.SuspendLayout()
        Me._controlsGroup.SuspendLayout()
        Me._accessGroup.SuspendLayout()
        Me._rightsGroup.SuspendLayout()
        Me._errorGroup.SuspendLayout()
        Me._pathInputGroup.SuspendLayout()
        Me._dropdownGroup.SuspendLayout()
        Me._optionsGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        '_pathGroup
        '
        Me._pathGroup.Controls.Add(Me._binaryPathBox)
        Me._pathGroup.Controls.Add(Me._binaryPathLabel)
        Me._pathGroup.Controls.Add(Me._accountNameBox)
        Me._pathGroup.Controls.Add(Me._accountLabel)
        Me._pathGroup.Controls.Add(Me._passwordBox)
        Me._pathGroup.Controls.Add(Me._passwordLabel)
        Me._pathGroup.Controls.Add(Me._dependenciesBox)
        Me._pathGroup.Controls.Add(Me._dependenciesLabel)
        Me._pathGroup.Controls.Add(Me._loadOrderGroupBox)
        Me._pathGroup.Controls.Add(Me._loadOrderLabel)
        Me._pathGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._pathGroup.Location = New System.Drawing.Point(40, 40)
        Me._pathGroup.Name = "_pathGroup"
        Me._pathGroup.Size = New System.Drawing.Size(400, 196)
        Me._pathGroup.TabIndex = 128
        Me._pathGroup.Text = StringTable.GetString(-1176781832)
        '
        '_binaryPathBox
        '
        Me._binaryPathBox.Location = New System.Drawing.Point(80, 24)
        Me._binaryPathBox.Name = "_binaryPathBox"
        Me._binaryPathBox.Size = New System.Drawing.Size(233, 16)
        Me._binaryPathBox.TabIndex = 78
        '
        '_binaryPathLabel
        '
        Me._binaryPathLabel.Location = New System.Drawing.Point(16, 27)
        Me._binaryPathLabel.Name = "_binaryPathLabel"
        Me._binaryPathLabel.Size = New System.Drawing.Size(57, 21)
        Me._binaryPathLabel.TabIndex = 80
        Me._binaryPathLabel.Text = StringTable.GetString(-1176783636)
        '
        '_accountNameBox
        '
        Me._accountNameBox.Location = New System.Drawing.Point(80, 57)
        Me._accountNameBox.Name = "_accountNameBox"
        Me._accountNameBox.Size = New System.Drawing.Size(233, 16)
        Me._accountNameBox.TabIndex = 76
        '
        '_accountLabel
        '
        Me._accountLabel.Location = New System.Drawing.Point(16, 60)
        Me._accountLabel.Name = "_accountLabel"
        Me._accountLabel.Size = New System.Drawing.Size(49, 17)
        Me._accountLabel.TabIndex = 79
        Me._accountLabel.Text = StringTable.GetString(-1176783816)
        '
        '_passwordBox
        '
        Me._passwordBox.Location = New System.Drawing.Point(80, 90)
        Me._passwordBox.Name = "_passwordBox"
        Me._passwordBox.Size = New System.Drawing.Size(233, 16)
        Me._passwordBox.TabIndex = 77
        '
        '_passwordLabel
        '
        Me._passwordLabel.Location = New System.Drawing.Point(16, 93)
        Me._passwordLabel.Name = "_passwordLabel"
        Me._passwordLabel.Size = New System.Drawing.Size(49, 17)
        Me._passwordLabel.TabIndex = 81
        Me._passwordLabel.Text = StringTable.GetString(-1176789156)
        '
        '_dependenciesBox
        '
        Me._dependenciesBox.Location = New System.Drawing.Point(80, 123)
        Me._dependenciesBox.Name = "_dependenciesBox"
        Me._dependenciesBox.Size = New System.Drawing.Size(233, 16)
        Me._dependenciesBox.TabIndex = 77
        '
        '_dependenciesLabel
        '
        Me._dependenciesLabel.Location = New System.Drawing.Point(16, 126)
        Me._dependenciesLabel.Name = "_dependenciesLabel"
        Me._dependenciesLabel.Size = New System.Drawing.Size(49, 17)
        Me._dependenciesLabel.TabIndex = 81
        Me._dependenciesLabel.Text = StringTable.GetString(-1176789156)
        '
        '_loadOrderGroupBox
        '
        Me._loadOrderGroupBox.Location = New System.Drawing.Point(80, 156)
        Me._loadOrderGroupBox.Name = "_loadOrderGroupBox"
        Me._loadOrderGroupBox.Size = New System.Drawing.Size(233, 16)
        Me._loadOrderGroupBox.TabIndex = 77
        '
        '_loadOrderLabel
        '
        Me._loadOrderLabel.Location = New System.Drawing.Point(16, 159)
        Me._loadOrderLabel.Name = "_loadOrderLabel"
        Me._loadOrderLabel.Size = New System.Drawing.Size(49, 17)
        Me._loadOrderLabel.TabIndex = 81
        Me._loadOrderLabel.Text = StringTable.GetString(-1176789156)
        '
        'ServiceGroup
        '
        Me.ServiceGroup.Controls.Add(Me.ServiceNameBox)
        Me.ServiceGroup.Controls.Add(Me.ServiceNameLabel)
        Me.ServiceGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceGroup.Location = New System.Drawing.Point(40, 242)
        Me.ServiceGroup.Name = "ServiceGroup"
        Me.ServiceGroup.Size = New System.Drawing.Size(400, 60)
        Me.ServiceGroup.TabIndex = 71
        Me.ServiceGroup.Text = StringTable.GetString(-1176783430)
        '
        'ServiceNameBox
        '
        Me.ServiceNameBox.Location = New System.Drawing.Point(130, 24)
        Me.ServiceNameBox.Name = "ServiceNameBox"
        Me.ServiceNameBox.Size = New System.Drawing.Size(209, 23)
        Me.ServiceNameBox.TabIndex = 77
        '
        'ServiceNameLabel
        '
        Me.ServiceNameLabel.Location = New System.Drawing.Point(24, 27)
        Me.ServiceNameLabel.Name = "ServiceNameLabel"
        Me.ServiceNameLabel.Size = New System.Drawing.Size(49, 21)
        Me.ServiceNameLabel.TabIndex = 79
        Me.ServiceNameLabel.Text = StringTable.GetString(-1176782003)
        '
        'DisplayNameBox
        '
        Me.DisplayNameBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DisplayNameBox.Location = New System.Drawing.Point(1056, 9)
        Me.DisplayNameBox.Name = "DisplayNameBox"
        Me.DisplayNameBox.Size = New System.Drawing.Size(89, 20)
        Me.DisplayNameBox.TabIndex = 0
        Me.DisplayNameBox.Visible = False
        '
        'DisplayNameLabel
        '
        Me.DisplayNameLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DisplayNameLabel.Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayNameLabel.Location = New System.Drawing.Point(959, 9)
        Me.DisplayNameLabel.Name = "DisplayNameLabel"
        Me.DisplayNameLabel.Size = New System.Drawing.Size(17, 17)
        Me.DisplayNameLabel.TabIndex = 4
        Me.DisplayNameLabel.Visible = False
        '
        'StatusLabel
        '
        Me.StatusLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StatusLabel.Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(975, 9)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(17, 17)
        Me.StatusLabel.TabIndex = 3
        Me.StatusLabel.Visible = False
        '
        'StartTypeLabel
        '
        Me.StartTypeLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StartTypeLabel.Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartTypeLabel.Location = New System.Drawing.Point(991, 9)
        Me.StartTypeLabel.Name = "StartTypeLabel"
        Me.StartTypeLabel.Size = New System.Drawing.Size(17, 17)
        Me.StartTypeLabel.TabIndex = 2
        Me.StartTypeLabel.Visible = False
        '
        'ErrorControlLabel
        '
        Me.ErrorControlLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ErrorControlLabel.Font = New System.Drawing.Font(StringTable.GetString(-1176783453), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorControlLabel.Location = New System.Drawing.Point(1007, 9)
        Me.ErrorControlLabel.Name = "ErrorControlLabel"
        Me.ErrorControlLabel.Size = New System.Drawing.Size(17, 17)
        Me.ErrorControlLabel.TabIndex = 1
        Me.ErrorControlLabel.Visible = False
        '
        '_buttonPanel
        '
        Me._buttonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._buttonPanel.Controls.Add(Me._startButton)
        Me._buttonPanel.Controls.Add(Me._stopButton)
        Me._buttonPanel.Controls.Add(Me._queryButton)
        Me._buttonPanel.Controls.Add(Me._autoStartCheck)
        Me._buttonPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me._buttonPanel.Location = New System.Drawing.Point(0, 592)
        Me._buttonPanel.Name = "_buttonPanel"
        Me._buttonPanel.Size = New System.Drawing.Size(1234, 69)
        Me._buttonPanel.TabIndex = 92
        '
        '_startButton
        '
        Me._startButton.FlatAppearance.BorderSize = 0
        Me._startButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._startButton.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!)
        Me._startButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._startButton.Image = Resources2.GetBitmap39()
        Me._startButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._startButton.Location = New System.Drawing.Point(322, 10)
        Me._startButton.Name = "_startButton"
        Me._startButton.Size = New System.Drawing.Size(150, 46)
        Me._startButton.TabIndex = 123
        Me._startButton.Text = StringTable.GetString(-1176785091)
        Me._startButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        '_stopButton
        '
        Me._stopButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._stopButton.FlatAppearance.BorderSize = 0
        Me._stopButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._stopButton.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._stopButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._stopButton.Image = Resources2.GetBitmap43()
        Me._stopButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._stopButton.Location = New System.Drawing.Point(10, 10)
        Me._stopButton.Name = "_stopButton"
        Me._stopButton.Size = New System.Drawing.Size(150, 46)
        Me._stopButton.TabIndex = 68
        Me._stopButton.Text = StringTable.GetString(-1176783265)
        '
        '_queryButton
        '
        Me._queryButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._queryButton.FlatAppearance.BorderSize = 0
        Me._queryButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._queryButton.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._queryButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._queryButton.Location = New System.Drawing.Point(166, 10)
        Me._queryButton.Name = "_queryButton"
        Me._queryButton.Size = New System.Drawing.Size(150, 46)
        Me._queryButton.TabIndex = 67
        Me._queryButton.Text = StringTable.GetString(-1176783352)
        '
        '_autoStartCheck
        '
        Me._autoStartCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me._autoStartCheck.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._autoStartCheck.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._autoStartCheck.Location = New System.Drawing.Point(716, 25)
        Me._autoStartCheck.Name = "_autoStartCheck"
        Me._autoStartCheck.Size = New System.Drawing.Size(145, 29)
        Me._autoStartCheck.TabIndex = 65
        Me._autoStartCheck.Text = StringTable.GetString(-1176782858)
        '
        '_flagsGroup
        '
        Me._flagsGroup.Controls.Add(Me.KernelDriverCheck)
        Me._flagsGroup.Controls.Add(Me.FileSystemDriverCheck)
        Me._flagsGroup.Controls.Add(Me.Win32OwnProcessCheck)
        Me._flagsGroup.Controls.Add(Me.Win32ShareProcessCheck)
        Me._flagsGroup.Controls.Add(Me.InteractiveCheck)
        Me._flagsGroup.Controls.Add(Me.RecognizerCheck)
        Me._flagsGroup.Controls.Add(Me.ExtraTypeCheck)
        Me._flagsGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
        Me._flagsGroup.Location = New System.Drawing.Point(446, 184)
        Me._flagsGroup.Name = "_flagsGroup"
        Me._flagsGroup.Size = New System.Drawing.Size(400, 104)
        Me._flagsGroup.TabIndex = 133
        Me._flagsGroup.Text = StringTable.GetString(-1176784378)
        '
        'KernelDriverCheck
        '
        Me.KernelDriverCheck.Location = New System.Drawing.Point(16, 32)
        Me.KernelDriverCheck.Name = "KernelDriverCheck"
        Me.KernelDriverCheck.Size = New System.Drawing.Size(90, 27)
        Me.KernelDriverCheck.TabIndex = 51
        Me.KernelDriverCheck.Text = StringTable.GetString(-1176783904)
        '
        'FileSystemDriverCheck
        '
        Me.FileSystemDriverCheck.Location = New System.Drawing.Point(112, 32)
        Me.FileSystemDriverCheck.Name = "FileSystemDriverCheck"
        Me.FileSystemDriverCheck.Size = New System.Drawing.Size(73, 23)
        Me.FileSystemDriverCheck.TabIndex = 49
        Me.FileSystemDriverCheck.Text = StringTable.GetString(-1176783954)
        '
        'Win32OwnProcessCheck
        '
        Me.Win32OwnProcessCheck.Location = New System.Drawing.Point(208, 30)
        Me.Win32OwnProcessCheck.Name = "Win32OwnProcessCheck"
        Me.Win32OwnProcessCheck.Size = New System.Drawing.Size(89, 23)
        Me.Win32OwnProcessCheck.TabIndex = 50
        Me.Win32OwnProcessCheck.Text = StringTable.GetString(-1176783921)
        '
        'Win32ShareProcessCheck
        '
        Me.Win32ShareProcessCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Win32ShareProcessCheck.Location = New System.Drawing.Point(304, 29)
        Me.Win32ShareProcessCheck.Name = "Win32ShareProcessCheck"
        Me.Win32ShareProcessCheck.Size = New System.Drawing.Size(73, 23)
        Me.Win32ShareProcessCheck.TabIndex = 47
        Me.Win32ShareProcessCheck.Text = StringTable.GetString(-1176784018)
        '
        'InteractiveCheck
        '
        Me.InteractiveCheck.Location = New System.Drawing.Point(16, 63)
        Me.InteractiveCheck.Name = "InteractiveCheck"
        Me.InteractiveCheck.Size = New System.Drawing.Size(89, 23)
        Me.InteractiveCheck.TabIndex = 48
        Me.InteractiveCheck.Text = StringTable.GetString(-1176783988)
        '
        'RecognizerCheck
        '
        Me.RecognizerCheck.Location = New System.Drawing.Point(112, 63)
        Me.RecognizerCheck.Name = "RecognizerCheck"
        Me.RecognizerCheck.Size = New System.Drawing.Size(81, 23)
        Me.RecognizerCheck.TabIndex = 45
        Me.RecognizerCheck.Text = StringTable.GetString(-1176784084)
        '
        'ExtraTypeCheck
        '
        Me.ExtraTypeCheck.Location = New System.Drawing.Point(208, 63)
        Me.ExtraTypeCheck.Name = "ExtraTypeCheck"
        Me.ExtraTypeCheck.Size = New System.Drawing.Size(65, 23)
        Me.ExtraTypeCheck.TabIndex = 46
        Me.ExtraTypeCheck.Text = StringTable.GetString(-1176784053)
        '
        '_controlsGroup
        '
        Me._controlsGroup.Controls.Add(Me.StopControlCheck)
        Me._controlsGroup.Controls.Add(Me.PauseControlCheck)
        Me._controlsGroup.Controls.Add(Me.ContinueControlCheck)
        Me._controlsGroup.Controls.Add(Me.ShutdownControlCheck)
        Me._controlsGroup.Controls.Add(Me.ParamChangeControlCheck)
        Me._controlsGroup.Controls.Add(Me.NetBindChangeCheck)
        Me._controlsGroup.Controls.Add(Me.NetBindDisableCheck)
        Me._controlsGroup.Controls.Add(Me.NetBindEnableCheck)
        Me._controlsGroup.Controls.Add(Me.HardwareProfileCheck)
        Me._controlsGroup.Controls.Add(Me.PowerEventCheck)
        Me._controlsGroup.Controls.Add(Me.SessionChangeCheck)
        Me._controlsGroup.Controls.Add(Me.PreShutdownCheck)
        Me._controlsGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
        Me._controlsGroup.Location = New System.Drawing.Point(446, 40)
        Me._controlsGroup.Name = "_controlsGroup"
        Me._controlsGroup.Size = New System.Drawing.Size(400, 138)
        Me._controlsGroup.TabIndex = 132
        Me._controlsGroup.Text = StringTable.GetString(-1176784067)
        '
        'StopControlCheck
        '
        Me.StopControlCheck.FlatAppearance.BorderSize = 0
        Me.StopControlCheck.Location = New System.Drawing.Point(16, 32)
        Me.StopControlCheck.Name = "StopControlCheck"
        Me.StopControlCheck.Size = New System.Drawing.Size(90, 27)
        Me.StopControlCheck.TabIndex = 34
        Me.StopControlCheck.Text = StringTable.GetString(-1176793616)
        '
        'PauseControlCheck
        '
        Me.PauseControlCheck.FlatAppearance.BorderSize = 0
        Me.PauseControlCheck.Location = New System.Drawing.Point(112, 32)
        Me.PauseControlCheck.Name = "PauseControlCheck"
        Me.PauseControlCheck.Size = New System.Drawing.Size(90, 27)
        Me.PauseControlCheck.TabIndex = 40
        Me.PauseControlCheck.Text = StringTable.GetString(-1176793967)
        '
        'ContinueControlCheck
        '
        Me.ContinueControlCheck.FlatAppearance.BorderSize = 0
        Me.ContinueControlCheck.Location = New System.Drawing.Point(208, 32)
        Me.ContinueControlCheck.Name = "ContinueControlCheck"
        Me.ContinueControlCheck.Size = New System.Drawing.Size(90, 27)
        Me.ContinueControlCheck.TabIndex = 37
        Me.ContinueControlCheck.Text = StringTable.GetString(-1176794054)
        '
        'ShutdownControlCheck
        '
        Me.ShutdownControlCheck.FlatAppearance.BorderSize = 0
        Me.ShutdownControlCheck.Location = New System.Drawing.Point(304, 32)
        Me.ShutdownControlCheck.Name = "ShutdownControlCheck"
        Me.ShutdownControlCheck.Size = New System.Drawing.Size(90, 27)
        Me.ShutdownControlCheck.TabIndex = 35
        Me.ShutdownControlCheck.Text = StringTable.GetString(-1176793883)
        '
        'ParamChangeControlCheck
        '
        Me.ParamChangeControlCheck.FlatAppearance.BorderSize = 0
        Me.ParamChangeControlCheck.Location = New System.Drawing.Point(16, 63)
        Me.ParamChangeControlCheck.Name = "ParamChangeControlCheck"
        Me.ParamChangeControlCheck.Size = New System.Drawing.Size(90, 27)
        Me.ParamChangeControlCheck.TabIndex = 43
        Me.ParamChangeControlCheck.Text = StringTable.GetString(-1176793862)
        '
        'NetBindChangeCheck
        '
        Me.NetBindChangeCheck.FlatAppearance.BorderSize = 0
        Me.NetBindChangeCheck.Location = New System.Drawing.Point(112, 63)
        Me.NetBindChangeCheck.Name = "NetBindChangeCheck"
        Me.NetBindChangeCheck.Size = New System.Drawing.Size(90, 27)
        Me.NetBindChangeCheck.TabIndex = 41
        Me.NetBindChangeCheck.Text = StringTable.GetString(-1176793921)
        '
        'NetBindDisableCheck
        '
        Me.NetBindDisableCheck.FlatAppearance.BorderSize = 0
        Me.NetBindDisableCheck.Location = New System.Drawing.Point(208, 63)
        Me.NetBindDisableCheck.Name = "NetBindDisableCheck"
        Me.NetBindDisableCheck.Size = New System.Drawing.Size(90, 27)
        Me.NetBindDisableCheck.TabIndex = 36
        Me.NetBindDisableCheck.Text = StringTable.GetString(-1176794085)
        '
        'NetBindEnableCheck
        '
        Me.NetBindEnableCheck.FlatAppearance.BorderSize = 0
        Me.NetBindEnableCheck.Location = New System.Drawing.Point(304, 63)
        Me.NetBindEnableCheck.Name = "NetBindEnableCheck"
        Me.NetBindEnableCheck.Size = New System.Drawing.Size(90, 27)
        Me.NetBindEnableCheck.TabIndex = 33
        Me.NetBindEnableCheck.Text = StringTable.GetString(-1176793646)
        '
        'HardwareProfileCheck
        '
        Me.HardwareProfileCheck.FlatAppearance.BorderSize = 0
        Me.HardwareProfileCheck.Location = New System.Drawing.Point(16, 96)
        Me.HardwareProfileCheck.Name = "HardwareProfileCheck"
        Me.HardwareProfileCheck.Size = New System.Drawing.Size(90, 27)
        Me.HardwareProfileCheck.TabIndex = 38
        Me.HardwareProfileCheck.Text = StringTable.GetString(-1176794022)
        '
        'PowerEventCheck
        '
        Me.PowerEventCheck.FlatAppearance.BorderSize = 0
        Me.PowerEventCheck.Location = New System.Drawing.Point(112, 96)
        Me.PowerEventCheck.Name = "PowerEventCheck"
        Me.PowerEventCheck.Size = New System.Drawing.Size(90, 27)
        Me.PowerEventCheck.TabIndex = 42
        Me.PowerEventCheck.Text = StringTable.GetString(-1176793891)
        '
        'SessionChangeCheck
        '
        Me.SessionChangeCheck.FlatAppearance.BorderSize = 0
        Me.SessionChangeCheck.Location = New System.Drawing.Point(208, 96)
        Me.SessionChangeCheck.Name = "SessionChangeCheck"
        Me.SessionChangeCheck.Size = New System.Drawing.Size(90, 27)
        Me.SessionChangeCheck.TabIndex = 39
        Me.SessionChangeCheck.Text = StringTable.GetString(-1176793986)
        '
        'PreShutdownCheck
        '
        Me.PreShutdownCheck.FlatAppearance.BorderSize = 0
        Me.PreShutdownCheck.Location = New System.Drawing.Point(304, 96)
        Me.PreShutdownCheck.Name = "PreShutdownCheck"
        Me.PreShutdownCheck.Size = New System.Drawing.Size(90, 27)
        Me.PreShutdownCheck.TabIndex = 32
        Me.PreShutdownCheck.Text = StringTable.GetString(-1176793679)
        '
        '_accessGroup
        '
        Me._accessGroup.Controls.Add(Me.QueryAccessCheck)
        Me._accessGroup.Controls.Add(Me.ChangeConfigAccessCheck)
        Me._accessGroup.Controls.Add(Me.StartAccessCheck)
        Me._accessGroup.Controls.Add(Me.StopAccessCheck)
        Me._accessGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._accessGroup.Location = New System.Drawing.Point(446, 444)
        Me._accessGroup.Name = "_accessGroup"
        Me._accessGroup.Size = New System.Drawing.Size(400, 69)
        Me._accessGroup.TabIndex = 131
        Me._accessGroup.Text = StringTable.GetString(-1176793707)
        '
        'QueryAccessCheck
        '
        Me.QueryAccessCheck.Location = New System.Drawing.Point(16, 28)
        Me.QueryAccessCheck.Name = "QueryAccessCheck"
        Me.QueryAccessCheck.Size = New System.Drawing.Size(97, 20)
        Me.QueryAccessCheck.TabIndex = 70
        Me.QueryAccessCheck.Text = StringTable.GetString(-1176793731)
        '
        'ChangeConfigAccessCheck
        '
        Me.ChangeConfigAccessCheck.Location = New System.Drawing.Point(116, 28)
        Me.ChangeConfigAccessCheck.Name = "ChangeConfigAccessCheck"
        Me.ChangeConfigAccessCheck.Size = New System.Drawing.Size(89, 20)
        Me.ChangeConfigAccessCheck.TabIndex = 69
        Me.ChangeConfigAccessCheck.Text = StringTable.GetString(-1176793818)
        '
        'StartAccessCheck
        '
        Me.StartAccessCheck.Location = New System.Drawing.Point(208, 28)
        Me.StartAccessCheck.Name = "StartAccessCheck"
        Me.StartAccessCheck.Size = New System.Drawing.Size(89, 20)
        Me.StartAccessCheck.TabIndex = 68
        Me.StartAccessCheck.Text = StringTable.GetString(-1176793855)
        '
        'StopAccessCheck
        '
        Me.StopAccessCheck.Location = New System.Drawing.Point(299, 28)
        Me.StopAccessCheck.Name = "StopAccessCheck"
        Me.StopAccessCheck.Size = New System.Drawing.Size(97, 20)
        Me.StopAccessCheck.TabIndex = 67
        Me.StopAccessCheck.Text = StringTable.GetString(-1176793367)
        Me.StopAccessCheck.Visible = False
        '
        '_rightsGroup
        '
        Me._rightsGroup.Controls.Add(Me.ReadRightsCheck)
        Me._rightsGroup.Controls.Add(Me.WriteRightsCheck)
        Me._rightsGroup.Controls.Add(Me.ExecuteRightsCheck)
        Me._rightsGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._rightsGroup.Location = New System.Drawing.Point(446, 369)
        Me._rightsGroup.Name = "_rightsGroup"
        Me._rightsGroup.Size = New System.Drawing.Size(400, 69)
        Me._rightsGroup.TabIndex = 130
        Me._rightsGroup.Text = StringTable.GetString(-1176793399)
        '
        'ReadRightsCheck
        '
        Me.ReadRightsCheck.Location = New System.Drawing.Point(16, 28)
        Me.ReadRightsCheck.Name = "ReadRightsCheck"
        Me.ReadRightsCheck.Size = New System.Drawing.Size(89, 20)
        Me.ReadRightsCheck.TabIndex = 59
        Me.ReadRightsCheck.Text = StringTable.GetString(-1176793423)
        '
        'WriteRightsCheck
        '
        Me.WriteRightsCheck.Location = New System.Drawing.Point(112, 28)
        Me.WriteRightsCheck.Name = "WriteRightsCheck"
        Me.WriteRightsCheck.Size = New System.Drawing.Size(73, 20)
        Me.WriteRightsCheck.TabIndex = 58
        Me.WriteRightsCheck.Text = StringTable.GetString(-1176793453)
        '
        'ExecuteRightsCheck
        '
        Me.ExecuteRightsCheck.Location = New System.Drawing.Point(192, 28)
        Me.ExecuteRightsCheck.Name = "ExecuteRightsCheck"
        Me.ExecuteRightsCheck.Size = New System.Drawing.Size(89, 20)
        Me.ExecuteRightsCheck.TabIndex = 57
        Me.ExecuteRightsCheck.Text = StringTable.GetString(-1176793482)
        '
        '_errorGroup
        '
        Me._errorGroup.Controls.Add(Me.ErrorIgnoreCheck)
        Me._errorGroup.Controls.Add(Me.ErrorNormalCheck)
        Me._errorGroup.Controls.Add(Me.ErrorSevereCheck)
        Me._errorGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._errorGroup.Location = New System.Drawing.Point(446, 294)
        Me._errorGroup.Name = "_errorGroup"
        Me._errorGroup.Size = New System.Drawing.Size(400, 69)
        Me._errorGroup.TabIndex = 129
        Me._errorGroup.Text = StringTable.GetString(-1176793524)
        '
        'ErrorIgnoreCheck
        '
        Me.ErrorIgnoreCheck.Location = New System.Drawing.Point(16, 28)
        Me.ErrorIgnoreCheck.Name = "ErrorIgnoreCheck"
        Me.ErrorIgnoreCheck.Size = New System.Drawing.Size(89, 20)
        Me.ErrorIgnoreCheck.TabIndex = 55
        Me.ErrorIgnoreCheck.Text = StringTable.GetString(-1176793546)
        '
        'ErrorNormalCheck
        '
        Me.ErrorNormalCheck.Location = New System.Drawing.Point(112, 28)
        Me.ErrorNormalCheck.Name = "ErrorNormalCheck"
        Me.ErrorNormalCheck.Size = New System.Drawing.Size(73, 20)
        Me.ErrorNormalCheck.TabIndex = 54
        Me.ErrorNormalCheck.Text = StringTable.GetString(-1176793592)
        '
        'ErrorSevereCheck
        '
        Me.ErrorSevereCheck.Location = New System.Drawing.Point(192, 28)
        Me.ErrorSevereCheck.Name = "ErrorSevereCheck"
        Me.ErrorSevereCheck.Size = New System.Drawing.Size(89, 20)
        Me.ErrorSevereCheck.TabIndex = 53
        Me.ErrorSevereCheck.Text = StringTable.GetString(-1176793109)
        '
        '_pathInputGroup
        '
        Me._pathInputGroup.Controls.Add(Me.ServicePathBox)
        Me._pathInputGroup.Controls.Add(Me.ServicePathLabel)
        Me._pathInputGroup.Controls.Add(Me.ServiceArgsBox)
        Me._pathInputGroup.Controls.Add(Me.ServiceArgsLabel)
        Me._pathInputGroup.Controls.Add(Me.ServiceHostBox)
        Me._pathInputGroup.Controls.Add(Me.ServiceHostLabel)
        Me._pathInputGroup.Controls.Add(Me.ServicePortBox)
        Me._pathInputGroup.Controls.Add(Me.ServicePortLabel)
        Me._pathInputGroup.Controls.Add(Me.ServiceTimeoutBox)
        Me._pathInputGroup.Controls.Add(Me.ServiceTimeoutLabel)
        Me._pathInputGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
        Me._pathInputGroup.Location = New System.Drawing.Point(852, 260)
        Me._pathInputGroup.Name = "_pathInputGroup"
        Me._pathInputGroup.Size = New System.Drawing.Size(330, 225)
        Me._pathInputGroup.TabIndex = 136
        Me._pathInputGroup.Text = StringTable.GetString(-1176784207)
        '
        'ServicePathBox
        '
        Me.ServicePathBox.Location = New System.Drawing.Point(88, 43)
        Me.ServicePathBox.Name = "ServicePathBox"
        Me.ServicePathBox.Size = New System.Drawing.Size(209, 16)
        Me.ServicePathBox.TabIndex = 10
        '
        'ServicePathLabel
        '
        Me.ServicePathLabel.Location = New System.Drawing.Point(16, 45)
        Me.ServicePathLabel.Name = "ServicePathLabel"
        Me.ServicePathLabel.Size = New System.Drawing.Size(65, 23)
        Me.ServicePathLabel.TabIndex = 13
        Me.ServicePathLabel.Text = StringTable.GetString(-1176785790)
        '
        'ServiceArgsBox
        '
        Me.ServiceArgsBox.Location = New System.Drawing.Point(88, 76)
        Me.ServiceArgsBox.Name = "ServiceArgsBox"
        Me.ServiceArgsBox.Size = New System.Drawing.Size(209, 16)
        Me.ServiceArgsBox.TabIndex = 9
        '
        'ServiceArgsLabel
        '
        Me.ServiceArgsLabel.Location = New System.Drawing.Point(16, 78)
        Me.ServiceArgsLabel.Name = "ServiceArgsLabel"
        Me.ServiceArgsLabel.Size = New System.Drawing.Size(57, 23)
        Me.ServiceArgsLabel.TabIndex = 14
        Me.ServiceArgsLabel.Text = StringTable.GetString(-1176785773)
        '
        'ServiceHostBox
        '
        Me.ServiceHostBox.Location = New System.Drawing.Point(88, 109)
        Me.ServiceHostBox.Name = "ServiceHostBox"
        Me.ServiceHostBox.Size = New System.Drawing.Size(209, 16)
        Me.ServiceHostBox.TabIndex = 8
        '
        'ServiceHostLabel
        '
        Me.ServiceHostLabel.Location = New System.Drawing.Point(17, 111)
        Me.ServiceHostLabel.Name = "ServiceHostLabel"
        Me.ServiceHostLabel.Size = New System.Drawing.Size(57, 23)
        Me.ServiceHostLabel.TabIndex = 11
        Me.ServiceHostLabel.Text = StringTable.GetString(-1176785819)
        '
        'ServicePortBox
        '
        Me.ServicePortBox.Location = New System.Drawing.Point(88, 142)
        Me.ServicePortBox.Name = "ServicePortBox"
        Me.ServicePortBox.Size = New System.Drawing.Size(209, 16)
        Me.ServicePortBox.TabIndex = 7
        '
        'ServicePortLabel
        '
        Me.ServicePortLabel.Location = New System.Drawing.Point(16, 144)
        Me.ServicePortLabel.Name = "ServicePortLabel"
        Me.ServicePortLabel.Size = New System.Drawing.Size(65, 23)
        Me.ServicePortLabel.TabIndex = 12
        Me.ServicePortLabel.Text = StringTable.GetString(-1176785802)
        '
        'ServiceTimeoutBox
        '
        Me.ServiceTimeoutBox.Location = New System.Drawing.Point(88, 175)
        Me.ServiceTimeoutBox.Name = "ServiceTimeoutBox"
        Me.ServiceTimeoutBox.Size = New System.Drawing.Size(209, 16)
        Me.ServiceTimeoutBox.TabIndex = 6
        '
        'ServiceTimeoutLabel
        '
        Me.ServiceTimeoutLabel.Location = New System.Drawing.Point(17, 177)
        Me.ServiceTimeoutLabel.Name = "ServiceTimeoutLabel"
        Me.ServiceTimeoutLabel.Size = New System.Drawing.Size(41, 23)
        Me.ServiceTimeoutLabel.TabIndex = 15
        Me.ServiceTimeoutLabel.Text = StringTable.GetString(-1176785850)
        '
        '_dropdownGroup
        '
        Me._dropdownGroup.Controls.Add(Me.StartModeCombo)
        Me._dropdownGroup.Controls.Add(Me.ServiceInfoLabel)
        Me._dropdownGroup.Controls.Add(Me.ServiceTypeCombo)
        Me._dropdownGroup.Controls.Add(Me.DependencyInfoLabel)
        Me._dropdownGroup.Controls.Add(Me.ErrorControlCombo)
        Me._dropdownGroup.Controls.Add(Me.ControlInfoLabel)
        Me._dropdownGroup.Controls.Add(Me.LoadOrderCombo)
        Me._dropdownGroup.Controls.Add(Me.AccessInfoLabel)
        Me._dropdownGroup.Controls.Add(Me.ServerCombo)
        Me._dropdownGroup.Controls.Add(Me.ErrorInfoLabel)
        Me._dropdownGroup.Controls.Add(Me._applyButton)
        Me._dropdownGroup.Controls.Add(Me._refreshButton)
        Me._dropdownGroup.Controls.Add(Me._browseButton)
        Me._dropdownGroup.Controls.Add(Me._closeButton)
        Me._dropdownGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!)
        Me._dropdownGroup.Location = New System.Drawing.Point(852, 40)
        Me._dropdownGroup.Name = "_dropdownGroup"
        Me._dropdownGroup.Size = New System.Drawing.Size(330, 214)
        Me._dropdownGroup.TabIndex = 135
        Me._dropdownGroup.Text = StringTable.GetString(-1176794973)
        '
        'StartModeCombo
        '
        Me.StartModeCombo.Location = New System.Drawing.Point(88, 32)
        Me.StartModeCombo.Name = "StartModeCombo"
        Me.StartModeCombo.Size = New System.Drawing.Size(137, 23)
        Me.StartModeCombo.TabIndex = 22
        '
        'ServiceInfoLabel
        '
        Me.ServiceInfoLabel.Location = New System.Drawing.Point(16, 36)
        Me.ServiceInfoLabel.Name = "ServiceInfoLabel"
        Me.ServiceInfoLabel.Size = New System.Drawing.Size(65, 23)
        Me.ServiceInfoLabel.TabIndex = 28
        Me.ServiceInfoLabel.Text = StringTable.GetString(-1176785790)
        '
        'ServiceTypeCombo
        '
        Me.ServiceTypeCombo.Location = New System.Drawing.Point(88, 65)
        Me.ServiceTypeCombo.Name = "ServiceTypeCombo"
        Me.ServiceTypeCombo.Size = New System.Drawing.Size(137, 23)
        Me.ServiceTypeCombo.TabIndex = 24
        '
        'DependencyInfoLabel
        '
        Me.DependencyInfoLabel.Location = New System.Drawing.Point(16, 69)
        Me.DependencyInfoLabel.Name = "DependencyInfoLabel"
        Me.DependencyInfoLabel.Size = New System.Drawing.Size(57, 23)
        Me.DependencyInfoLabel.TabIndex = 29
        Me.DependencyInfoLabel.Text = StringTable.GetString(-1176785773)
        '
        'ErrorControlCombo
        '
        Me.ErrorControlCombo.Location = New System.Drawing.Point(88, 98)
        Me.ErrorControlCombo.Name = "ErrorControlCombo"
        Me.ErrorControlCombo.Size = New System.Drawing.Size(137, 23)
        Me.ErrorControlCombo.TabIndex = 21
        '
        'ControlInfoLabel
        '
        Me.ControlInfoLabel.Location = New System.Drawing.Point(16, 103)
        Me.ControlInfoLabel.Name = "ControlInfoLabel"
        Me.ControlInfoLabel.Size = New System.Drawing.Size(57, 23)
        Me.ControlInfoLabel.TabIndex = 26
        Me.ControlInfoLabel.Text = StringTable.GetString(-1176785819)
        '
        'LoadOrderCombo
        '
        Me.LoadOrderCombo.Location = New System.Drawing.Point(88, 131)
        Me.LoadOrderCombo.Name = "LoadOrderCombo"
        Me.LoadOrderCombo.Size = New System.Drawing.Size(137, 23)
        Me.LoadOrderCombo.TabIndex = 23
        '
        'AccessInfoLabel
        '
        Me.AccessInfoLabel.Location = New System.Drawing.Point(17, 136)
        Me.AccessInfoLabel.Name = "AccessInfoLabel"
        Me.AccessInfoLabel.Size = New System.Drawing.Size(65, 23)
        Me.AccessInfoLabel.TabIndex = 27
        Me.AccessInfoLabel.Text = StringTable.GetString(-1176785802)
        '
        'ServerCombo
        '
        Me.ServerCombo.Location = New System.Drawing.Point(88, 164)
        Me.ServerCombo.Name = "ServerCombo"
        Me.ServerCombo.Size = New System.Drawing.Size(137, 23)
        Me.ServerCombo.TabIndex = 25
        '
        'ErrorInfoLabel
        '
        Me.ErrorInfoLabel.Location = New System.Drawing.Point(17, 166)
        Me.ErrorInfoLabel.Name = "ErrorInfoLabel"
        Me.ErrorInfoLabel.Size = New System.Drawing.Size(41, 23)
        Me.ErrorInfoLabel.TabIndex = 30
        Me.ErrorInfoLabel.Text = StringTable.GetString(-1176785850)
        '
        '_applyButton
        '
        Me._applyButton.FlatAppearance.BorderSize = 0
        Me._applyButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._applyButton.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._applyButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._applyButton.Location = New System.Drawing.Point(243, 27)
        Me._applyButton.Name = "_applyButton"
        Me._applyButton.Size = New System.Drawing.Size(80, 29)
        Me._applyButton.TabIndex = 20
        Me._applyButton.Text = StringTable.GetString(-1176783595)
        '
        '_refreshButton
        '
        Me._refreshButton.FlatAppearance.BorderSize = 0
        Me._refreshButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._refreshButton.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._refreshButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._refreshButton.Location = New System.Drawing.Point(243, 61)
        Me._refreshButton.Name = "_refreshButton"
        Me._refreshButton.Size = New System.Drawing.Size(80, 29)
        Me._refreshButton.TabIndex = 19
        Me._refreshButton.Text = StringTable.GetString(-1176783595)
        '
        '_browseButton
        '
        Me._browseButton.FlatAppearance.BorderSize = 0
        Me._browseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._browseButton.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._browseButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._browseButton.Location = New System.Drawing.Point(243, 126)
        Me._browseButton.Name = "_browseButton"
        Me._browseButton.Size = New System.Drawing.Size(80, 29)
        Me._browseButton.TabIndex = 18
        Me._browseButton.Text = StringTable.GetString(-1176783595)
        '
        '_closeButton
        '
        Me._closeButton.FlatAppearance.BorderSize = 0
        Me._closeButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._closeButton.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._closeButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me._closeButton.Location = New System.Drawing.Point(243, 159)
        Me._closeButton.Name = "_closeButton"
        Me._closeButton.Size = New System.Drawing.Size(80, 29)
        Me._closeButton.TabIndex = 17
        Me._closeButton.Text = StringTable.GetString(-1176783595)
        '
        '_optionsGroup
        '
        Me._optionsGroup.Controls.Add(Me.AutoRefreshCheck)
        Me._optionsGroup.Controls.Add(Me.ConfirmChangesCheck)
        Me._optionsGroup.Font = New System.Drawing.Font(StringTable.GetString(-1176785416), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optionsGroup.Location = New System.Drawing.Point(852, 491)
        Me._optionsGroup.Name = "_optionsGroup"
        Me._optionsGroup.Size = New System.Drawing.Size(330, 60)
        Me._optionsGroup.TabIndex = 137
        Me._optionsGroup.Text = StringTable.GetString(-1176793091)
        '
        'AutoRefreshCheck
        '
        Me.AutoRefreshCheck.Location = New System.Drawing.Point(16, 23)
        Me.AutoRefreshCheck.Name = "AutoRefreshCheck"
        Me.AutoRefreshCheck.Size = New System.Drawing.Size(120, 20)
        Me.AutoRefreshCheck.TabIndex = 94
        Me.AutoRefreshCheck.Text = StringTable.GetString(-1176793202)
        '
        'ConfirmChangesCheck
        '
        Me.ConfirmChangesCheck.Location = New System.Drawing.Point(142, 23)
        Me.ConfirmChangesCheck.Name = "ConfirmChangesCheck"
        Me.ConfirmChangesCheck.Size = New System.Drawing.Size(181, 20)
        Me.ConfirmChangesCheck.TabIndex = 95
        Me.ConfirmChangesCheck.Text = StringTable.GetString(-1176794981)
        '
        'OptionsForm5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1234, 661)
        Me.Controls.Add(Me._optionsGroup)
        Me.Controls.Add(Me._dropdownGroup)
        Me.Controls.Add(Me._pathInputGroup)
        Me.Controls.Add(Me._errorGroup)
        Me.Controls.Add(Me._rightsGroup)
        Me.Controls.Add(Me._accessGroup)
        Me.Controls.Add(Me._controlsGroup)
        Me.Controls.Add(Me._flagsGroup)
        Me.Controls.Add(Me._buttonPanel)
        Me.Controls.Add(Me.ErrorControlLabel)
        Me.Controls.Add(Me.StartTypeLabel)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.DisplayNameLabel)
        Me.Controls.Add(Me.DisplayNameBox)
        Me.Controls.Add(Me.ServiceGroup)
        Me.Controls.Add(Me._pathGroup)
        Me.Font = New System.Drawing.Font(StringTable.GetString(-1176785151), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "OptionsForm5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = StringTable.GetString(-1176790912)
        Me._pathGroup.ResumeLayout(False)
        Me._pathGroup.PerformLayout()
        Me.ServiceGroup.ResumeLayout(False)
        Me.ServiceGroup.PerformLayout()
        Me._buttonPanel.ResumeLayout(False)
        Me._flagsGroup.ResumeLayout(False)
        Me._controlsGroup.ResumeLayout(False)
        Me._accessGroup.ResumeLayout(False)
        Me._rightsGroup.ResumeLayout(False)
        Me._errorGroup.ResumeLayout(False)
        Me._pathInputGroup.ResumeLayout(False)
        Me._pathInputGroup.PerformLayout()
        Me._dropdownGroup.ResumeLayout(False)
        Me._dropdownGroup.PerformLayout()
        Me._optionsGroup.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
