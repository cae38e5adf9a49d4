Partial Public NotInheritable Class OptionsForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents ConfigWatcher As IO.FileSystemWatcher
    Friend WithEvents ContentPanel As Panel
    Friend WithEvents ActionButton01 As Button
    Public WithEvents ActionButton02 As Button
    Public WithEvents ActionButton03 As Button
    Public WithEvents OptionCheck02 As CheckBox
    Public WithEvents OptionGroup01 As GroupBox
    Public WithEvents OptionCheck03 As CheckBox
    Public WithEvents OptionCheck04 As CheckBox
    Public WithEvents OptionGroup02 As GroupBox
    Public WithEvents OptionCheck05 As CheckBox
    Public WithEvents OptionCheck06 As CheckBox
    Public WithEvents OptionCheck07 As CheckBox
    Public WithEvents OptionCheck08 As CheckBox
    Public WithEvents OptionCheck09 As CheckBox
    Public WithEvents OptionCheck10 As CheckBox
    Public WithEvents OptionCheck11 As CheckBox
    Public WithEvents OptionGroup03 As GroupBox
    Public WithEvents OptionCheck12 As CheckBox
    Public WithEvents OptionCheck13 As CheckBox
    Public WithEvents OptionCheck14 As CheckBox
    Public WithEvents OptionCheck15 As CheckBox
    Public WithEvents OptionCheck16 As CheckBox
    Public WithEvents OptionCheck17 As CheckBox
    Public WithEvents OptionCheck18 As CheckBox
    Public WithEvents OptionCheck19 As CheckBox
    Public WithEvents OptionCheck20 As CheckBox
    Public WithEvents OptionCheck21 As CheckBox
    Public WithEvents OptionCheck22 As CheckBox
    Public WithEvents OptionCheck23 As CheckBox
    Public WithEvents OptionGroup04 As GroupBox
    Public WithEvents OptionCheck24 As CheckBox
    Public WithEvents OptionCheck25 As CheckBox
    Public WithEvents OptionCheck26 As CheckBox
    Public WithEvents OptionCheck27 As CheckBox
    Public WithEvents OptionGroup05 As GroupBox
    Public WithEvents OptionCheck28 As CheckBox
    Public WithEvents OptionCheck29 As CheckBox
    Public WithEvents OptionCheck30 As CheckBox
    Public WithEvents OptionGroup06 As GroupBox
    Public WithEvents OptionCheck31 As CheckBox
    Public WithEvents OptionCheck32 As CheckBox
    Public WithEvents OptionCheck33 As CheckBox
    Public WithEvents OptionGroup07 As GroupBox
    Public WithEvents InputText02 As TextBox
    Public WithEvents InputText03 As TextBox
    Public WithEvents InputText04 As TextBox
    Public WithEvents InputText05 As TextBox
    Public WithEvents InputText06 As TextBox
    Public WithEvents CaptionLabel05 As Label
    Public WithEvents CaptionLabel06 As Label
    Public WithEvents CaptionLabel07 As Label
    Public WithEvents CaptionLabel08 As Label
    Public WithEvents CaptionLabel09 As Label
    Public WithEvents OptionGroup08 As GroupBox
    Public WithEvents ChoiceCombo01 As ComboBox
    Public WithEvents ChoiceCombo02 As ComboBox
    Public WithEvents ChoiceCombo03 As ComboBox

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Me._toolTip = New System.Windows.Forms.ToolTip(Me._components)
        Me.ConfigWatcher = New System.IO.FileSystemWatcher
        Me.OptionGroup09 = New System.Windows.Forms.GroupBox
        Me.InputText07 = New System.Windows.Forms.TextBox
        Me.InputText08 = New System.Windows.Forms.TextBox
        Me.InputText09 = New System.Windows.Forms.TextBox
        Me.InputText10 = New System.Windows.Forms.TextBox
        Me.InputText11 = New System.Windows.Forms.TextBox
        Me.CaptionLabel15 = New System.Windows.Forms.Label
        Me.CaptionLabel16 = New System.Windows.Forms.Label
        Me.CaptionLabel17 = New System.Windows.Forms.Label
        Me.CaptionLabel18 = New System.Windows.Forms.Label
        Me.CaptionLabel19 = New System.Windows.Forms.Label
        Me.OptionGroup10 = New System.Windows.Forms.GroupBox
        Me.CaptionLabel20 = New System.Windows.Forms.Label
        Me.InputText12 = New System.Windows.Forms.TextBox
        Me.CaptionLabel21 = New System.Windows.Forms.Label
        Me.ChoiceCombo06 = New System.Windows.Forms.ComboBox
        Me.CaptionLabel22 = New System.Windows.Forms.Label
        Me.InputText13 = New System.Windows.Forms.TextBox
        Me.CaptionLabel23 = New System.Windows.Forms.Label
        Me.CaptionLabel24 = New System.Windows.Forms.Label
        Me.ChoiceCombo07 = New System.Windows.Forms.ComboBox
        Me.ChoiceCombo08 = New System.Windows.Forms.ComboBox
        Me.InputText14 = New System.Windows.Forms.TextBox
        Me.ActionButton08 = New System.Windows.Forms.Button
        Me.ActionButton09 = New System.Windows.Forms.Button
        Me.ChoiceCombo09 = New System.Windows.Forms.ComboBox
        Me.ChoiceCombo10 = New System.Windows.Forms.ComboBox
        Me.ChoiceCombo11 = New System.Windows.Forms.ComboBox
        Me.ActionButton10 = New System.Windows.Forms.Button
        Me.CaptionLabel25 = New System.Windows.Forms.Label
        Me.CaptionLabel26 = New System.Windows.Forms.Label
        Me.CaptionLabel27 = New System.Windows.Forms.Label
        Me.CaptionLabel28 = New System.Windows.Forms.Label
        Me.ContentPanel = New System.Windows.Forms.Panel
        Me.ActionButton01 = New System.Windows.Forms.Button
        Me.ActionButton02 = New System.Windows.Forms.Button
        Me.ActionButton03 = New System.Windows.Forms.Button
        Me.OptionCheck02 = New System.Windows.Forms.CheckBox
        Me.OptionGroup02 = New System.Windows.Forms.GroupBox
        Me.OptionCheck05 = New System.Windows.Forms.CheckBox
        Me.OptionCheck06 = New System.Windows.Forms.CheckBox
        Me.OptionCheck07 = New System.Windows.Forms.CheckBox
        Me.OptionCheck08 = New System.Windows.Forms.CheckBox
        Me.OptionCheck09 = New System.Windows.Forms.CheckBox
        Me.OptionCheck10 = New System.Windows.Forms.CheckBox
        Me.OptionCheck11 = New System.Windows.Forms.CheckBox
        Me.OptionGroup03 = New System.Windows.Forms.GroupBox
        Me.OptionCheck12 = New System.Windows.Forms.CheckBox
        Me.OptionCheck13 = New System.Windows.Forms.CheckBox
        Me.OptionCheck14 = New System.Windows.Forms.CheckBox
        Me.OptionCheck15 = New System.Windows.Forms.CheckBox
        Me.OptionCheck16 = New System.Windows.Forms.CheckBox
        Me.OptionCheck17 = New System.Windows.Forms.CheckBox
        Me.OptionCheck18 = New System.Windows.Forms.CheckBox
        Me.OptionCheck19 = New System.Windows.Forms.CheckBox
        Me.OptionCheck20 = New System.Windows.Forms.CheckBox
        Me.OptionCheck21 = New System.Windows.Forms.CheckBox
        Me.OptionCheck22 = New System.Windows.Forms.CheckBox
        Me.OptionCheck23 = New System.Windows.Forms.CheckBox
        Me.OptionGroup04 = New System.Windows.Forms.GroupBox
        Me.OptionCheck24 = New System.Windows.Forms.CheckBox
        Me.OptionCheck25 = New System.Windows.Forms.CheckBox
        Me.OptionCheck26 = New System.Windows.Forms.CheckBox
        Me.OptionCheck27 = New System.Windows.Forms.CheckBox
        Me.OptionGroup05 = New System.Windows.Forms.GroupBox
        Me.OptionCheck28 = New System.Windows.Forms.CheckBox
        Me.OptionCheck29 = New System.Windows.Forms.CheckBox
        Me.OptionCheck30 = New System.Windows.Forms.CheckBox
        Me.OptionGroup06 = New System.Windows.Forms.GroupBox
        Me.OptionCheck31 = New System.Windows.Forms.CheckBox
        Me.OptionCheck32 = New System.Windows.Forms.CheckBox
        Me.OptionCheck33 = New System.Windows.Forms.CheckBox
        Me.OptionGroup07 = New System.Windows.Forms.GroupBox
        Me.InputText02 = New System.Windows.Forms.TextBox
        Me.InputText03 = New System.Windows.Forms.TextBox
        Me.InputText04 = New System.Windows.Forms.TextBox
        Me.InputText05 = New System.Windows.Forms.TextBox
        Me.InputText06 = New System.Windows.Forms.TextBox
        Me.CaptionLabel05 = New System.Windows.Forms.Label
        Me.CaptionLabel06 = New System.Windows.Forms.Label
        Me.CaptionLabel07 = New System.Windows.Forms.Label
        Me.CaptionLabel08 = New System.Windows.Forms.Label
        Me.CaptionLabel09 = New System.Windows.Forms.Label
        Me.OptionGroup08 = New System.Windows.Forms.GroupBox
        Me.ChoiceCombo01 = New System.Windows.Forms.ComboBox
        Me.ChoiceCombo02 = New System.Windows.Forms.ComboBox
        Me.ChoiceCombo03 = New System.Windows.Forms.ComboBox
        Me.ChoiceCombo04 = New System.Windows.Forms.ComboBox
        Me.ChoiceCombo05 = New System.Windows.Forms.ComboBox
        Me.ActionButton04 = New System.Windows.Forms.Button
        Me.ActionButton05 = New System.Windows.Forms.Button
        Me.ActionButton06 = New System.Windows.Forms.Button
        Me.ActionButton07 = New System.Windows.Forms.Button
        Me.CaptionLabel10 = New System.Windows.Forms.Label
        Me.CaptionLabel11 = New System.Windows.Forms.Label
        Me.CaptionLabel12 = New System.Windows.Forms.Label
        Me.CaptionLabel13 = New System.Windows.Forms.Label
        Me.CaptionLabel14 = New System.Windows.Forms.Label
        Me.OptionGroup01 = New System.Windows.Forms.GroupBox
        Me.OptionCheck03 = New System.Windows.Forms.CheckBox
        Me.OptionCheck04 = New System.Windows.Forms.CheckBox
        Me.InputText01 = New System.Windows.Forms.TextBox
        Me.CaptionLabel01 = New System.Windows.Forms.Label
        Me.CaptionLabel02 = New System.Windows.Forms.Label
        Me.CaptionLabel03 = New System.Windows.Forms.Label
        Me.CaptionLabel04 = New System.Windows.Forms.Label
        Me.OptionCheck01 = New System.Windows.Forms.CheckBox
        CType(Me.ConfigWatcher, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionGroup09.SuspendLayout()
        Me.OptionGroup10.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.OptionGroup02.SuspendLayout()
        Me.OptionGroup03.SuspendLayout()
        Me.OptionGroup04.SuspendLayout()
        Me.OptionGroup05.SuspendLayout()
        Me.OptionGroup06.SuspendLayout()
        Me.OptionGroup07.SuspendLayout()
        Me.OptionGroup08.SuspendLayout()
        Me.OptionGroup01.SuspendLayout()
        Me.SuspendLayout()
        '
        'ConfigWatcher
        '
        Me.ConfigWatcher.EnableRaisingEvents = False
        Me.ConfigWatcher.SynchronizingObject = Me
        '
        'OptionGroup09
        '
        Me.OptionGroup09.BackColor = System.Drawing.Color.White
        Me.OptionGroup09.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.OptionGroup09.ForeColor = System.Drawing.Color.Black
        Me.OptionGroup09.Location = New System.Drawing.Point(40, 40)
        Me.OptionGroup09.Name = "OptionGroup09"
        Me.OptionGroup09.Size = New System.Drawing.Size(400, 170)
        Me.OptionGroup09.TabIndex = 136
        Me.OptionGroup09.Text = "INPUT ALARM"
        Me.OptionGroup09.Controls.Add(Me.InputText07)
        Me.OptionGroup09.Controls.Add(Me.InputText08)
        Me.OptionGroup09.Controls.Add(Me.InputText09)
        Me.OptionGroup09.Controls.Add(Me.InputText10)
        Me.OptionGroup09.Controls.Add(Me.InputText11)
        Me.OptionGroup09.Controls.Add(Me.CaptionLabel15)
        Me.OptionGroup09.Controls.Add(Me.CaptionLabel16)
        Me.OptionGroup09.Controls.Add(Me.CaptionLabel17)
        Me.OptionGroup09.Controls.Add(Me.CaptionLabel18)
        Me.OptionGroup09.Controls.Add(Me.CaptionLabel19)
        '
        'InputText07
        '
        Me.InputText07.Location = New System.Drawing.Point(88, 20)
        Me.InputText07.Name = "InputText07"
        Me.InputText07.Size = New System.Drawing.Size(209, 16)
        Me.InputText07.TabIndex = 10
        '
        'InputText08
        '
        Me.InputText08.Location = New System.Drawing.Point(88, 48)
        Me.InputText08.Name = "InputText08"
        Me.InputText08.Size = New System.Drawing.Size(209, 16)
        Me.InputText08.TabIndex = 9
        '
        'InputText09
        '
        Me.InputText09.Location = New System.Drawing.Point(88, 76)
        Me.InputText09.Name = "InputText09"
        Me.InputText09.Size = New System.Drawing.Size(209, 16)
        Me.InputText09.TabIndex = 8
        '
        'InputText10
        '
        Me.InputText10.Location = New System.Drawing.Point(88, 104)
        Me.InputText10.Name = "InputText10"
        Me.InputText10.Size = New System.Drawing.Size(209, 16)
        Me.InputText10.TabIndex = 7
        '
        'InputText11
        '
        Me.InputText11.Location = New System.Drawing.Point(88, 132)
        Me.InputText11.Name = "InputText11"
        Me.InputText11.Size = New System.Drawing.Size(209, 16)
        Me.InputText11.TabIndex = 6
        '
        'CaptionLabel15
        '
        Me.CaptionLabel15.Location = New System.Drawing.Point(17, 134)
        Me.CaptionLabel15.Name = "CaptionLabel15"
        Me.CaptionLabel15.Size = New System.Drawing.Size(41, 23)
        Me.CaptionLabel15.TabIndex = 15
        Me.CaptionLabel15.Text = "TOP"
        '
        'CaptionLabel16
        '
        Me.CaptionLabel16.Location = New System.Drawing.Point(16, 50)
        Me.CaptionLabel16.Name = "CaptionLabel16"
        Me.CaptionLabel16.Size = New System.Drawing.Size(57, 23)
        Me.CaptionLabel16.TabIndex = 14
        Me.CaptionLabel16.Text = "ALARM2"
        '
        'CaptionLabel17
        '
        Me.CaptionLabel17.Location = New System.Drawing.Point(16, 22)
        Me.CaptionLabel17.Name = "CaptionLabel17"
        Me.CaptionLabel17.Size = New System.Drawing.Size(65, 23)
        Me.CaptionLabel17.TabIndex = 13
        Me.CaptionLabel17.Text = "BOTTOM"
        '
        'CaptionLabel18
        '
        Me.CaptionLabel18.Location = New System.Drawing.Point(16, 106)
        Me.CaptionLabel18.Name = "CaptionLabel18"
        Me.CaptionLabel18.Size = New System.Drawing.Size(65, 23)
        Me.CaptionLabel18.TabIndex = 12
        Me.CaptionLabel18.Text = "ALARM1"
        '
        'CaptionLabel19
        '
        Me.CaptionLabel19.Location = New System.Drawing.Point(17, 78)
        Me.CaptionLabel19.Name = "CaptionLabel19"
        Me.CaptionLabel19.Size = New System.Drawing.Size(57, 23)
        Me.CaptionLabel19.TabIndex = 11
        Me.CaptionLabel19.Text = StringTable.GetString(-1176785819)
        '
        'OptionGroup10
        '
        Me.OptionGroup10.BackColor = System.Drawing.Color.White
        Me.OptionGroup10.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionGroup10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionGroup10.Location = New System.Drawing.Point(40, 216)
        Me.OptionGroup10.Name = "OptionGroup10"
        Me.OptionGroup10.Size = New System.Drawing.Size(400, 338)
        Me.OptionGroup10.TabIndex = 129
        Me.OptionGroup10.Text = "LOKASI DAN OUTPUT MONITORING"
        Me.OptionGroup10.Controls.Add(Me.CaptionLabel20)
        Me.OptionGroup10.Controls.Add(Me.InputText12)
        Me.OptionGroup10.Controls.Add(Me.CaptionLabel21)
        Me.OptionGroup10.Controls.Add(Me.ChoiceCombo06)
        Me.OptionGroup10.Controls.Add(Me.CaptionLabel22)
        Me.OptionGroup10.Controls.Add(Me.InputText13)
        Me.OptionGroup10.Controls.Add(Me.CaptionLabel23)
        Me.OptionGroup10.Controls.Add(Me.CaptionLabel24)
        Me.OptionGroup10.Controls.Add(Me.ChoiceCombo07)
        Me.OptionGroup10.Controls.Add(Me.ChoiceCombo08)
        Me.OptionGroup10.Controls.Add(Me.InputText14)
        Me.OptionGroup10.Controls.Add(Me.ActionButton08)
        Me.OptionGroup10.Controls.Add(Me.ActionButton09)
        Me.OptionGroup10.Controls.Add(Me.ChoiceCombo09)
        Me.OptionGroup10.Controls.Add(Me.ChoiceCombo10)
        Me.OptionGroup10.Controls.Add(Me.ChoiceCombo11)
        Me.OptionGroup10.Controls.Add(Me.ActionButton10)
        Me.OptionGroup10.Controls.Add(Me.CaptionLabel25)
        Me.OptionGroup10.Controls.Add(Me.CaptionLabel26)
        Me.OptionGroup10.Controls.Add(Me.CaptionLabel27)
        Me.OptionGroup10.Controls.Add(Me.CaptionLabel28)
        '
        'CaptionLabel20
        '
        Me.CaptionLabel20.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel20.Location = New System.Drawing.Point(16, 97)
        Me.CaptionLabel20.Name = "CaptionLabel20"
        Me.CaptionLabel20.Size = New System.Drawing.Size(104, 20)
        Me.CaptionLabel20.TabIndex = 142
        Me.CaptionLabel20.Text = "Nama Lokasi"
        '
        'InputText12
        '
        Me.InputText12.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputText12.Location = New System.Drawing.Point(130, 95)
        Me.InputText12.Name = "InputText12"
        Me.InputText12.Size = New System.Drawing.Size(225, 23)
        Me.InputText12.TabIndex = 141
        '
        'CaptionLabel21
        '
        Me.CaptionLabel21.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel21.Location = New System.Drawing.Point(16, 168)
        Me.CaptionLabel21.Name = "CaptionLabel21"
        Me.CaptionLabel21.Size = New System.Drawing.Size(104, 20)
        Me.CaptionLabel21.TabIndex = 20
        Me.CaptionLabel21.Text = "Jenis Input"
        '
        'ChoiceCombo06
        '
        Me.ChoiceCombo06.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChoiceCombo06.Location = New System.Drawing.Point(130, 164)
        Me.ChoiceCombo06.Name = "ChoiceCombo06"
        Me.ChoiceCombo06.Size = New System.Drawing.Size(137, 23)
        Me.ChoiceCombo06.TabIndex = 19
        '
        'CaptionLabel22
        '
        Me.CaptionLabel22.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel22.Location = New System.Drawing.Point(16, 234)
        Me.CaptionLabel22.Name = "CaptionLabel22"
        Me.CaptionLabel22.Size = New System.Drawing.Size(57, 20)
        Me.CaptionLabel22.TabIndex = 18
        Me.CaptionLabel22.Text = "Default"
        '
        'InputText13
        '
        Me.InputText13.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputText13.Location = New System.Drawing.Point(130, 230)
        Me.InputText13.Name = "InputText13"
        Me.InputText13.Size = New System.Drawing.Size(225, 23)
        Me.InputText13.TabIndex = 17
        '
        'CaptionLabel23
        '
        Me.CaptionLabel23.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel23.Location = New System.Drawing.Point(16, 202)
        Me.CaptionLabel23.Name = "CaptionLabel23"
        Me.CaptionLabel23.Size = New System.Drawing.Size(57, 20)
        Me.CaptionLabel23.TabIndex = 16
        Me.CaptionLabel23.Text = "Min Temp"
        '
        'CaptionLabel24
        '
        Me.CaptionLabel24.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel24.Location = New System.Drawing.Point(16, 134)
        Me.CaptionLabel24.Name = "CaptionLabel24"
        Me.CaptionLabel24.Size = New System.Drawing.Size(57, 20)
        Me.CaptionLabel24.TabIndex = 15
        Me.CaptionLabel24.Text = StringTable.GetString(-1176784715)
        '
        'ChoiceCombo07
        '
        Me.ChoiceCombo07.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChoiceCombo07.Location = New System.Drawing.Point(130, 131)
        Me.ChoiceCombo07.Name = "ChoiceCombo07"
        Me.ChoiceCombo07.Size = New System.Drawing.Size(137, 23)
        Me.ChoiceCombo07.TabIndex = 14
        '
        'ChoiceCombo08
        '
        Me.ChoiceCombo08.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChoiceCombo08.Location = New System.Drawing.Point(130, 197)
        Me.ChoiceCombo08.Name = "ChoiceCombo08"
        Me.ChoiceCombo08.Size = New System.Drawing.Size(137, 23)
        Me.ChoiceCombo08.TabIndex = 13
        '
        'InputText14
        '
        Me.InputText14.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputText14.Location = New System.Drawing.Point(130, 263)
        Me.InputText14.Name = "InputText14"
        Me.InputText14.Size = New System.Drawing.Size(225, 23)
        Me.InputText14.TabIndex = 7
        '
        'ActionButton08
        '
        Me.ActionButton08.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton08.FlatAppearance.BorderSize = 0
        Me.ActionButton08.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ActionButton08.Location = New System.Drawing.Point(305, 62)
        Me.ActionButton08.Name = "ActionButton08"
        Me.ActionButton08.Size = New System.Drawing.Size(80, 29)
        Me.ActionButton08.TabIndex = 6
        Me.ActionButton08.Text = "EDIT"
        '
        'ActionButton09
        '
        Me.ActionButton09.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton09.FlatAppearance.BorderSize = 0
        Me.ActionButton09.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ActionButton09.Location = New System.Drawing.Point(305, 296)
        Me.ActionButton09.Name = "ActionButton09"
        Me.ActionButton09.Size = New System.Drawing.Size(80, 29)
        Me.ActionButton09.TabIndex = 5
        Me.ActionButton09.Text = "EDIT"
        '
        'ChoiceCombo09
        '
        Me.ChoiceCombo09.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChoiceCombo09.Location = New System.Drawing.Point(115, 29)
        Me.ChoiceCombo09.Name = "ChoiceCombo09"
        Me.ChoiceCombo09.Size = New System.Drawing.Size(175, 23)
        Me.ChoiceCombo09.TabIndex = 4
        '
        'ChoiceCombo10
        '
        Me.ChoiceCombo10.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChoiceCombo10.Location = New System.Drawing.Point(115, 62)
        Me.ChoiceCombo10.Name = "ChoiceCombo10"
        Me.ChoiceCombo10.Size = New System.Drawing.Size(175, 23)
        Me.ChoiceCombo10.TabIndex = 3
        '
        'ChoiceCombo11
        '
        Me.ChoiceCombo11.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChoiceCombo11.Location = New System.Drawing.Point(115, 296)
        Me.ChoiceCombo11.Name = "ChoiceCombo11"
        Me.ChoiceCombo11.Size = New System.Drawing.Size(175, 23)
        Me.ChoiceCombo11.TabIndex = 2
        '
        'ActionButton10
        '
        Me.ActionButton10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton10.FlatAppearance.BorderSize = 0
        Me.ActionButton10.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ActionButton10.Location = New System.Drawing.Point(305, 29)
        Me.ActionButton10.Name = "ActionButton10"
        Me.ActionButton10.Size = New System.Drawing.Size(80, 29)
        Me.ActionButton10.TabIndex = 1
        Me.ActionButton10.Text = "EDIT"
        '
        'CaptionLabel25
        '
        Me.CaptionLabel25.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel25.Location = New System.Drawing.Point(16, 268)
        Me.CaptionLabel25.Name = "CaptionLabel25"
        Me.CaptionLabel25.Size = New System.Drawing.Size(57, 20)
        Me.CaptionLabel25.TabIndex = 11
        Me.CaptionLabel25.Text = "Password"
        '
        'CaptionLabel26
        '
        Me.CaptionLabel26.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel26.Location = New System.Drawing.Point(16, 301)
        Me.CaptionLabel26.Name = "CaptionLabel26"
        Me.CaptionLabel26.Size = New System.Drawing.Size(57, 20)
        Me.CaptionLabel26.TabIndex = 10
        Me.CaptionLabel26.Text = "UserName"
        '
        'CaptionLabel27
        '
        Me.CaptionLabel27.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel27.Location = New System.Drawing.Point(16, 65)
        Me.CaptionLabel27.Name = "CaptionLabel27"
        Me.CaptionLabel27.Size = New System.Drawing.Size(84, 20)
        Me.CaptionLabel27.TabIndex = 9
        Me.CaptionLabel27.Text = "NAMA KOMUNIKASI"
        '
        'CaptionLabel28
        '
        Me.CaptionLabel28.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel28.Location = New System.Drawing.Point(16, 30)
        Me.CaptionLabel28.Name = "CaptionLabel28"
        Me.CaptionLabel28.Size = New System.Drawing.Size(102, 20)
        Me.CaptionLabel28.TabIndex = 8
        Me.CaptionLabel28.Text = "Choose File"
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.ContentPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ContentPanel.Location = New System.Drawing.Point(0, 592)
        Me.ContentPanel.Name = "ContentPanel"
        Me.ContentPanel.Size = New System.Drawing.Size(1234, 69)
        Me.ContentPanel.TabIndex = 92
        Me.ContentPanel.Controls.Add(Me.ActionButton01)
        Me.ContentPanel.Controls.Add(Me.ActionButton02)
        Me.ContentPanel.Controls.Add(Me.ActionButton03)
        Me.ContentPanel.Controls.Add(Me.OptionCheck02)
        '
        'ActionButton01
        '
        Me.ActionButton01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton01.FlatAppearance.BorderSize = 0
        Me.ActionButton01.Font = New System.Drawing.Font("Trebuchet MS", 11.25!)
        Me.ActionButton01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ActionButton01.Location = New System.Drawing.Point(322, 10)
        Me.ActionButton01.Name = "ActionButton01"
        Me.ActionButton01.Size = New System.Drawing.Size(150, 46)
        Me.ActionButton01.TabIndex = 123
        Me.ActionButton01.Text = "BATAL"
        '
        'ActionButton02
        '
        Me.ActionButton02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton02.FlatAppearance.BorderSize = 0
        Me.ActionButton02.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ActionButton02.Location = New System.Drawing.Point(10, 10)
        Me.ActionButton02.Name = "ActionButton02"
        Me.ActionButton02.Size = New System.Drawing.Size(150, 46)
        Me.ActionButton02.TabIndex = 68
        Me.ActionButton02.Text = "SETUP"
        '
        'ActionButton03
        '
        Me.ActionButton03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton03.FlatAppearance.BorderSize = 0
        Me.ActionButton03.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ActionButton03.Location = New System.Drawing.Point(166, 10)
        Me.ActionButton03.Name = "ActionButton03"
        Me.ActionButton03.Size = New System.Drawing.Size(150, 46)
        Me.ActionButton03.TabIndex = 67
        Me.ActionButton03.Text = "SIMPAN"
        '
        'OptionCheck02
        '
        Me.OptionCheck02.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCheck02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.OptionCheck02.Location = New System.Drawing.Point(716, 25)
        Me.OptionCheck02.Name = "OptionCheck02"
        Me.OptionCheck02.Size = New System.Drawing.Size(145, 29)
        Me.OptionCheck02.TabIndex = 65
        Me.OptionCheck02.Text = "Program Komunikasi"
        '
        'OptionGroup02
        '
        Me.OptionGroup02.BackColor = System.Drawing.Color.White
        Me.OptionGroup02.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.OptionGroup02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionGroup02.Location = New System.Drawing.Point(446, 186)
        Me.OptionGroup02.Name = "OptionGroup02"
        Me.OptionGroup02.Size = New System.Drawing.Size(400, 104)
        Me.OptionGroup02.TabIndex = 134
        Me.OptionGroup02.Text = "Grafik Short"
        Me.OptionGroup02.Controls.Add(Me.OptionCheck05)
        Me.OptionGroup02.Controls.Add(Me.OptionCheck06)
        Me.OptionGroup02.Controls.Add(Me.OptionCheck07)
        Me.OptionGroup02.Controls.Add(Me.OptionCheck08)
        Me.OptionGroup02.Controls.Add(Me.OptionCheck09)
        Me.OptionGroup02.Controls.Add(Me.OptionCheck10)
        Me.OptionGroup02.Controls.Add(Me.OptionCheck11)
        '
        'OptionCheck05
        '
        Me.OptionCheck05.Location = New System.Drawing.Point(16, 32)
        Me.OptionCheck05.Name = "OptionCheck05"
        Me.OptionCheck05.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck05.TabIndex = 51
        Me.OptionCheck05.Text = "IC SUM"
        '
        'OptionCheck06
        '
        Me.OptionCheck06.Location = New System.Drawing.Point(208, 30)
        Me.OptionCheck06.Name = "OptionCheck06"
        Me.OptionCheck06.Size = New System.Drawing.Size(89, 23)
        Me.OptionCheck06.TabIndex = 50
        Me.OptionCheck06.Text = "PREC"
        '
        'OptionCheck07
        '
        Me.OptionCheck07.Location = New System.Drawing.Point(112, 32)
        Me.OptionCheck07.Name = "OptionCheck07"
        Me.OptionCheck07.Size = New System.Drawing.Size(73, 23)
        Me.OptionCheck07.TabIndex = 49
        Me.OptionCheck07.Text = "TEMPERATUR"
        '
        'OptionCheck08
        '
        Me.OptionCheck08.Location = New System.Drawing.Point(16, 63)
        Me.OptionCheck08.Name = "OptionCheck08"
        Me.OptionCheck08.Size = New System.Drawing.Size(89, 23)
        Me.OptionCheck08.TabIndex = 48
        Me.OptionCheck08.Text = "MOISTURE"
        '
        'OptionCheck09
        '
        Me.OptionCheck09.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptionCheck09.Location = New System.Drawing.Point(304, 29)
        Me.OptionCheck09.Name = "OptionCheck09"
        Me.OptionCheck09.Size = New System.Drawing.Size(73, 23)
        Me.OptionCheck09.TabIndex = 47
        Me.OptionCheck09.Text = "KETERANGAN"
        '
        'OptionCheck10
        '
        Me.OptionCheck10.Location = New System.Drawing.Point(208, 63)
        Me.OptionCheck10.Name = "OptionCheck10"
        Me.OptionCheck10.Size = New System.Drawing.Size(65, 23)
        Me.OptionCheck10.TabIndex = 46
        Me.OptionCheck10.Text = "IC NI"
        '
        'OptionCheck11
        '
        Me.OptionCheck11.Location = New System.Drawing.Point(112, 63)
        Me.OptionCheck11.Name = "OptionCheck11"
        Me.OptionCheck11.Size = New System.Drawing.Size(81, 23)
        Me.OptionCheck11.TabIndex = 45
        Me.OptionCheck11.Text = "Hari"
        '
        'OptionGroup03
        '
        Me.OptionGroup03.BackColor = System.Drawing.Color.White
        Me.OptionGroup03.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.OptionGroup03.ForeColor = System.Drawing.Color.Black
        Me.OptionGroup03.Location = New System.Drawing.Point(446, 40)
        Me.OptionGroup03.Name = "OptionGroup03"
        Me.OptionGroup03.Size = New System.Drawing.Size(400, 138)
        Me.OptionGroup03.TabIndex = 133
        Me.OptionGroup03.Text = "CHECKBOX LOKASI"
        Me.OptionGroup03.Controls.Add(Me.OptionCheck12)
        Me.OptionGroup03.Controls.Add(Me.OptionCheck13)
        Me.OptionGroup03.Controls.Add(Me.OptionCheck14)
        Me.OptionGroup03.Controls.Add(Me.OptionCheck15)
        Me.OptionGroup03.Controls.Add(Me.OptionCheck16)
        Me.OptionGroup03.Controls.Add(Me.OptionCheck17)
        Me.OptionGroup03.Controls.Add(Me.OptionCheck18)
        Me.OptionGroup03.Controls.Add(Me.OptionCheck19)
        Me.OptionGroup03.Controls.Add(Me.OptionCheck20)
        Me.OptionGroup03.Controls.Add(Me.OptionCheck21)
        Me.OptionGroup03.Controls.Add(Me.OptionCheck22)
        Me.OptionGroup03.Controls.Add(Me.OptionCheck23)
        '
        'OptionCheck12
        '
        Me.OptionCheck12.FlatAppearance.BorderSize = 0
        Me.OptionCheck12.Location = New System.Drawing.Point(304, 32)
        Me.OptionCheck12.Name = "OptionCheck12"
        Me.OptionCheck12.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck12.TabIndex = 35
        Me.OptionCheck12.Text = "JENIS LIMBAH"
        '
        'OptionCheck13
        '
        Me.OptionCheck13.FlatAppearance.BorderSize = 0
        Me.OptionCheck13.Location = New System.Drawing.Point(16, 63)
        Me.OptionCheck13.Name = "OptionCheck13"
        Me.OptionCheck13.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck13.TabIndex = 43
        Me.OptionCheck13.Text = "BUKA TUTUP"
        '
        'OptionCheck14
        '
        Me.OptionCheck14.FlatAppearance.BorderSize = 0
        Me.OptionCheck14.Location = New System.Drawing.Point(112, 96)
        Me.OptionCheck14.Name = "OptionCheck14"
        Me.OptionCheck14.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck14.TabIndex = 42
        Me.OptionCheck14.Text = "MISTING"
        '
        'OptionCheck15
        '
        Me.OptionCheck15.FlatAppearance.BorderSize = 0
        Me.OptionCheck15.Location = New System.Drawing.Point(112, 63)
        Me.OptionCheck15.Name = "OptionCheck15"
        Me.OptionCheck15.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck15.TabIndex = 41
        Me.OptionCheck15.Text = "SUARA"
        '
        'OptionCheck16
        '
        Me.OptionCheck16.FlatAppearance.BorderSize = 0
        Me.OptionCheck16.Location = New System.Drawing.Point(112, 32)
        Me.OptionCheck16.Name = "OptionCheck16"
        Me.OptionCheck16.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck16.TabIndex = 40
        Me.OptionCheck16.Text = "LAMPU"
        '
        'OptionCheck17
        '
        Me.OptionCheck17.FlatAppearance.BorderSize = 0
        Me.OptionCheck17.Location = New System.Drawing.Point(208, 96)
        Me.OptionCheck17.Name = "OptionCheck17"
        Me.OptionCheck17.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck17.TabIndex = 39
        Me.OptionCheck17.Text = "JENIS KIPAS"
        '
        'OptionCheck18
        '
        Me.OptionCheck18.FlatAppearance.BorderSize = 0
        Me.OptionCheck18.Location = New System.Drawing.Point(16, 96)
        Me.OptionCheck18.Name = "OptionCheck18"
        Me.OptionCheck18.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck18.TabIndex = 38
        Me.OptionCheck18.Text = "PEMANAS"
        '
        'OptionCheck19
        '
        Me.OptionCheck19.FlatAppearance.BorderSize = 0
        Me.OptionCheck19.Location = New System.Drawing.Point(208, 32)
        Me.OptionCheck19.Name = "OptionCheck19"
        Me.OptionCheck19.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck19.TabIndex = 37
        Me.OptionCheck19.Text = "CURTAIN"
        '
        'OptionCheck20
        '
        Me.OptionCheck20.FlatAppearance.BorderSize = 0
        Me.OptionCheck20.Location = New System.Drawing.Point(208, 63)
        Me.OptionCheck20.Name = "OptionCheck20"
        Me.OptionCheck20.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck20.TabIndex = 36
        Me.OptionCheck20.Text = StringTable.GetString(-1176794085)
        '
        'OptionCheck21
        '
        Me.OptionCheck21.FlatAppearance.BorderSize = 0
        Me.OptionCheck21.Location = New System.Drawing.Point(16, 32)
        Me.OptionCheck21.Name = "OptionCheck21"
        Me.OptionCheck21.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck21.TabIndex = 34
        Me.OptionCheck21.Text = "LAMPU"
        '
        'OptionCheck22
        '
        Me.OptionCheck22.FlatAppearance.BorderSize = 0
        Me.OptionCheck22.Location = New System.Drawing.Point(304, 63)
        Me.OptionCheck22.Name = "OptionCheck22"
        Me.OptionCheck22.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck22.TabIndex = 33
        Me.OptionCheck22.Text = StringTable.GetString(-1176793646)
        '
        'OptionCheck23
        '
        Me.OptionCheck23.FlatAppearance.BorderSize = 0
        Me.OptionCheck23.Location = New System.Drawing.Point(304, 96)
        Me.OptionCheck23.Name = "OptionCheck23"
        Me.OptionCheck23.Size = New System.Drawing.Size(90, 27)
        Me.OptionCheck23.TabIndex = 32
        Me.OptionCheck23.Text = "LIMBAH"
        '
        'OptionGroup04
        '
        Me.OptionGroup04.BackColor = System.Drawing.Color.White
        Me.OptionGroup04.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionGroup04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionGroup04.Location = New System.Drawing.Point(446, 447)
        Me.OptionGroup04.Name = "OptionGroup04"
        Me.OptionGroup04.Size = New System.Drawing.Size(400, 69)
        Me.OptionGroup04.TabIndex = 132
        Me.OptionGroup04.Text = "Grafik Update"
        Me.OptionGroup04.Controls.Add(Me.OptionCheck24)
        Me.OptionGroup04.Controls.Add(Me.OptionCheck25)
        Me.OptionGroup04.Controls.Add(Me.OptionCheck26)
        Me.OptionGroup04.Controls.Add(Me.OptionCheck27)
        '
        'OptionCheck24
        '
        Me.OptionCheck24.Location = New System.Drawing.Point(16, 28)
        Me.OptionCheck24.Name = "OptionCheck24"
        Me.OptionCheck24.Size = New System.Drawing.Size(97, 20)
        Me.OptionCheck24.TabIndex = 70
        Me.OptionCheck24.Text = "Minimum"
        '
        'OptionCheck25
        '
        Me.OptionCheck25.Location = New System.Drawing.Point(116, 28)
        Me.OptionCheck25.Name = "OptionCheck25"
        Me.OptionCheck25.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheck25.TabIndex = 69
        Me.OptionCheck25.Text = "Maximum"
        '
        'OptionCheck26
        '
        Me.OptionCheck26.Location = New System.Drawing.Point(208, 28)
        Me.OptionCheck26.Name = "OptionCheck26"
        Me.OptionCheck26.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheck26.TabIndex = 68
        Me.OptionCheck26.Text = "Rata-Rata"
        '
        'OptionCheck27
        '
        Me.OptionCheck27.Location = New System.Drawing.Point(299, 28)
        Me.OptionCheck27.Name = "OptionCheck27"
        Me.OptionCheck27.Size = New System.Drawing.Size(97, 20)
        Me.OptionCheck27.TabIndex = 67
        Me.OptionCheck27.Text = "Luwet"
        Me.OptionCheck27.Visible = False
        '
        'OptionGroup05
        '
        Me.OptionGroup05.BackColor = System.Drawing.Color.White
        Me.OptionGroup05.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionGroup05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionGroup05.Location = New System.Drawing.Point(446, 372)
        Me.OptionGroup05.Name = "OptionGroup05"
        Me.OptionGroup05.Size = New System.Drawing.Size(400, 69)
        Me.OptionGroup05.TabIndex = 131
        Me.OptionGroup05.Text = "Send Program"
        Me.OptionGroup05.Controls.Add(Me.OptionCheck28)
        Me.OptionGroup05.Controls.Add(Me.OptionCheck29)
        Me.OptionGroup05.Controls.Add(Me.OptionCheck30)
        '
        'OptionCheck28
        '
        Me.OptionCheck28.Location = New System.Drawing.Point(16, 28)
        Me.OptionCheck28.Name = "OptionCheck28"
        Me.OptionCheck28.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheck28.TabIndex = 59
        Me.OptionCheck28.Text = "Milisecond"
        '
        'OptionCheck29
        '
        Me.OptionCheck29.Location = New System.Drawing.Point(112, 28)
        Me.OptionCheck29.Name = "OptionCheck29"
        Me.OptionCheck29.Size = New System.Drawing.Size(73, 20)
        Me.OptionCheck29.TabIndex = 58
        Me.OptionCheck29.Text = "Jam"
        '
        'OptionCheck30
        '
        Me.OptionCheck30.Location = New System.Drawing.Point(192, 28)
        Me.OptionCheck30.Name = "OptionCheck30"
        Me.OptionCheck30.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheck30.TabIndex = 57
        Me.OptionCheck30.Text = "Sinyal"
        '
        'OptionGroup06
        '
        Me.OptionGroup06.BackColor = System.Drawing.Color.White
        Me.OptionGroup06.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionGroup06.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionGroup06.Location = New System.Drawing.Point(446, 296)
        Me.OptionGroup06.Name = "OptionGroup06"
        Me.OptionGroup06.Size = New System.Drawing.Size(400, 69)
        Me.OptionGroup06.TabIndex = 130
        Me.OptionGroup06.Text = "Grafik Long"
        Me.OptionGroup06.Controls.Add(Me.OptionCheck31)
        Me.OptionGroup06.Controls.Add(Me.OptionCheck32)
        Me.OptionGroup06.Controls.Add(Me.OptionCheck33)
        '
        'OptionCheck31
        '
        Me.OptionCheck31.Location = New System.Drawing.Point(16, 28)
        Me.OptionCheck31.Name = "OptionCheck31"
        Me.OptionCheck31.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheck31.TabIndex = 55
        Me.OptionCheck31.Text = "Hari"
        '
        'OptionCheck32
        '
        Me.OptionCheck32.Location = New System.Drawing.Point(112, 28)
        Me.OptionCheck32.Name = "OptionCheck32"
        Me.OptionCheck32.Size = New System.Drawing.Size(73, 20)
        Me.OptionCheck32.TabIndex = 54
        Me.OptionCheck32.Text = "Bulan"
        '
        'OptionCheck33
        '
        Me.OptionCheck33.Location = New System.Drawing.Point(192, 28)
        Me.OptionCheck33.Name = "OptionCheck33"
        Me.OptionCheck33.Size = New System.Drawing.Size(89, 20)
        Me.OptionCheck33.TabIndex = 53
        Me.OptionCheck33.Text = "Minggu"
        '
        'OptionGroup07
        '
        Me.OptionGroup07.BackColor = System.Drawing.Color.White
        Me.OptionGroup07.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.OptionGroup07.ForeColor = System.Drawing.Color.Black
        Me.OptionGroup07.Location = New System.Drawing.Point(852, 260)
        Me.OptionGroup07.Name = "OptionGroup07"
        Me.OptionGroup07.Size = New System.Drawing.Size(330, 225)
        Me.OptionGroup07.TabIndex = 136
        Me.OptionGroup07.Text = "INPUT ALARM"
        Me.OptionGroup07.Controls.Add(Me.InputText02)
        Me.OptionGroup07.Controls.Add(Me.InputText03)
        Me.OptionGroup07.Controls.Add(Me.InputText04)
        Me.OptionGroup07.Controls.Add(Me.InputText05)
        Me.OptionGroup07.Controls.Add(Me.InputText06)
        Me.OptionGroup07.Controls.Add(Me.CaptionLabel05)
        Me.OptionGroup07.Controls.Add(Me.CaptionLabel06)
        Me.OptionGroup07.Controls.Add(Me.CaptionLabel07)
        Me.OptionGroup07.Controls.Add(Me.CaptionLabel08)
        Me.OptionGroup07.Controls.Add(Me.CaptionLabel09)
        '
        'InputText02
        '
        Me.InputText02.Location = New System.Drawing.Point(88, 43)
        Me.InputText02.Name = "InputText02"
        Me.InputText02.Size = New System.Drawing.Size(209, 16)
        Me.InputText02.TabIndex = 10
        '
        'InputText03
        '
        Me.InputText03.Location = New System.Drawing.Point(88, 76)
        Me.InputText03.Name = "InputText03"
        Me.InputText03.Size = New System.Drawing.Size(209, 16)
        Me.InputText03.TabIndex = 9
        '
        'InputText04
        '
        Me.InputText04.Location = New System.Drawing.Point(88, 109)
        Me.InputText04.Name = "InputText04"
        Me.InputText04.Size = New System.Drawing.Size(209, 16)
        Me.InputText04.TabIndex = 8
        '
        'InputText05
        '
        Me.InputText05.Location = New System.Drawing.Point(88, 142)
        Me.InputText05.Name = "InputText05"
        Me.InputText05.Size = New System.Drawing.Size(209, 16)
        Me.InputText05.TabIndex = 7
        '
        'InputText06
        '
        Me.InputText06.Location = New System.Drawing.Point(88, 175)
        Me.InputText06.Name = "InputText06"
        Me.InputText06.Size = New System.Drawing.Size(209, 16)
        Me.InputText06.TabIndex = 6
        '
        'CaptionLabel05
        '
        Me.CaptionLabel05.Location = New System.Drawing.Point(17, 177)
        Me.CaptionLabel05.Name = "CaptionLabel05"
        Me.CaptionLabel05.Size = New System.Drawing.Size(41, 23)
        Me.CaptionLabel05.TabIndex = 15
        Me.CaptionLabel05.Text = "TOP"
        '
        'CaptionLabel06
        '
        Me.CaptionLabel06.Location = New System.Drawing.Point(16, 78)
        Me.CaptionLabel06.Name = "CaptionLabel06"
        Me.CaptionLabel06.Size = New System.Drawing.Size(57, 23)
        Me.CaptionLabel06.TabIndex = 14
        Me.CaptionLabel06.Text = "ALARM2"
        '
        'CaptionLabel07
        '
        Me.CaptionLabel07.Location = New System.Drawing.Point(16, 45)
        Me.CaptionLabel07.Name = "CaptionLabel07"
        Me.CaptionLabel07.Size = New System.Drawing.Size(65, 23)
        Me.CaptionLabel07.TabIndex = 13
        Me.CaptionLabel07.Text = "BOTTOM"
        '
        'CaptionLabel08
        '
        Me.CaptionLabel08.Location = New System.Drawing.Point(16, 144)
        Me.CaptionLabel08.Name = "CaptionLabel08"
        Me.CaptionLabel08.Size = New System.Drawing.Size(65, 23)
        Me.CaptionLabel08.TabIndex = 12
        Me.CaptionLabel08.Text = "ALARM1"
        '
        'CaptionLabel09
        '
        Me.CaptionLabel09.Location = New System.Drawing.Point(17, 111)
        Me.CaptionLabel09.Name = "CaptionLabel09"
        Me.CaptionLabel09.Size = New System.Drawing.Size(57, 23)
        Me.CaptionLabel09.TabIndex = 11
        Me.CaptionLabel09.Text = StringTable.GetString(-1176785819)
        '
        'OptionGroup08
        '
        Me.OptionGroup08.BackColor = System.Drawing.Color.White
        Me.OptionGroup08.Font = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.OptionGroup08.ForeColor = System.Drawing.Color.Black
        Me.OptionGroup08.Location = New System.Drawing.Point(852, 40)
        Me.OptionGroup08.Name = "OptionGroup08"
        Me.OptionGroup08.Size = New System.Drawing.Size(330, 214)
        Me.OptionGroup08.TabIndex = 135
        Me.OptionGroup08.Text = "NAMA LOKASI OUTPUT"
        Me.OptionGroup08.Controls.Add(Me.ChoiceCombo01)
        Me.OptionGroup08.Controls.Add(Me.ChoiceCombo02)
        Me.OptionGroup08.Controls.Add(Me.ChoiceCombo03)
        Me.OptionGroup08.Controls.Add(Me.ChoiceCombo04)
        Me.OptionGroup08.Controls.Add(Me.ChoiceCombo05)
        Me.OptionGroup08.Controls.Add(Me.ActionButton04)
        Me.OptionGroup08.Controls.Add(Me.ActionButton05)
        Me.OptionGroup08.Controls.Add(Me.ActionButton06)
        Me.OptionGroup08.Controls.Add(Me.ActionButton07)
        Me.OptionGroup08.Controls.Add(Me.CaptionLabel10)
        Me.OptionGroup08.Controls.Add(Me.CaptionLabel11)
        Me.OptionGroup08.Controls.Add(Me.CaptionLabel12)
        Me.OptionGroup08.Controls.Add(Me.CaptionLabel13)
        Me.OptionGroup08.Controls.Add(Me.CaptionLabel14)
        '
        'ChoiceCombo01
        '
        Me.ChoiceCombo01.Location = New System.Drawing.Point(88, 164)
        Me.ChoiceCombo01.Name = "ChoiceCombo01"
        Me.ChoiceCombo01.Size = New System.Drawing.Size(137, 23)
        Me.ChoiceCombo01.TabIndex = 25
        '
        'ChoiceCombo02
        '
        Me.ChoiceCombo02.Location = New System.Drawing.Point(88, 65)
        Me.ChoiceCombo02.Name = "ChoiceCombo02"
        Me.ChoiceCombo02.Size = New System.Drawing.Size(137, 23)
        Me.ChoiceCombo02.TabIndex = 24
        '
        'ChoiceCombo03
        '
        Me.ChoiceCombo03.Location = New System.Drawing.Point(88, 131)
        Me.ChoiceCombo03.Name = "ChoiceCombo03"
        Me.ChoiceCombo03.Size = New System.Drawing.Size(137, 23)
        Me.ChoiceCombo03.TabIndex = 23
        '
        'ChoiceCombo04
        '
        Me.ChoiceCombo04.Location = New System.Drawing.Point(88, 32)
        Me.ChoiceCombo04.Name = "ChoiceCombo04"
        Me.ChoiceCombo04.Size = New System.Drawing.Size(137, 23)
        Me.ChoiceCombo04.TabIndex = 22
        '
        'ChoiceCombo05
        '
        Me.ChoiceCombo05.Location = New System.Drawing.Point(88, 98)
        Me.ChoiceCombo05.Name = "ChoiceCombo05"
        Me.ChoiceCombo05.Size = New System.Drawing.Size(137, 23)
        Me.ChoiceCombo05.TabIndex = 21
        '
        'ActionButton04
        '
        Me.ActionButton04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton04.FlatAppearance.BorderSize = 0
        Me.ActionButton04.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ActionButton04.Location = New System.Drawing.Point(243, 27)
        Me.ActionButton04.Name = "ActionButton04"
        Me.ActionButton04.Size = New System.Drawing.Size(80, 29)
        Me.ActionButton04.TabIndex = 20
        Me.ActionButton04.Text = "EDIT"
        '
        'ActionButton05
        '
        Me.ActionButton05.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton05.FlatAppearance.BorderSize = 0
        Me.ActionButton05.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ActionButton05.Location = New System.Drawing.Point(243, 61)
        Me.ActionButton05.Name = "ActionButton05"
        Me.ActionButton05.Size = New System.Drawing.Size(80, 29)
        Me.ActionButton05.TabIndex = 19
        Me.ActionButton05.Text = "EDIT"
        '
        'ActionButton06
        '
        Me.ActionButton06.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton06.FlatAppearance.BorderSize = 0
        Me.ActionButton06.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ActionButton06.Location = New System.Drawing.Point(243, 126)
        Me.ActionButton06.Name = "ActionButton06"
        Me.ActionButton06.Size = New System.Drawing.Size(80, 29)
        Me.ActionButton06.TabIndex = 18
        Me.ActionButton06.Text = "EDIT"
        '
        'ActionButton07
        '
        Me.ActionButton07.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton07.FlatAppearance.BorderSize = 0
        Me.ActionButton07.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ActionButton07.Location = New System.Drawing.Point(243, 159)
        Me.ActionButton07.Name = "ActionButton07"
        Me.ActionButton07.Size = New System.Drawing.Size(80, 29)
        Me.ActionButton07.TabIndex = 17
        Me.ActionButton07.Text = "EDIT"
        '
        'CaptionLabel10
        '
        Me.CaptionLabel10.Location = New System.Drawing.Point(17, 166)
        Me.CaptionLabel10.Name = "CaptionLabel10"
        Me.CaptionLabel10.Size = New System.Drawing.Size(41, 23)
        Me.CaptionLabel10.TabIndex = 30
        Me.CaptionLabel10.Text = "TOP"
        '
        'CaptionLabel11
        '
        Me.CaptionLabel11.Location = New System.Drawing.Point(16, 69)
        Me.CaptionLabel11.Name = "CaptionLabel11"
        Me.CaptionLabel11.Size = New System.Drawing.Size(57, 23)
        Me.CaptionLabel11.TabIndex = 29
        Me.CaptionLabel11.Text = "ALARM2"
        '
        'CaptionLabel12
        '
        Me.CaptionLabel12.Location = New System.Drawing.Point(16, 36)
        Me.CaptionLabel12.Name = "CaptionLabel12"
        Me.CaptionLabel12.Size = New System.Drawing.Size(65, 23)
        Me.CaptionLabel12.TabIndex = 28
        Me.CaptionLabel12.Text = "BOTTOM"
        '
        'CaptionLabel13
        '
        Me.CaptionLabel13.Location = New System.Drawing.Point(17, 136)
        Me.CaptionLabel13.Name = "CaptionLabel13"
        Me.CaptionLabel13.Size = New System.Drawing.Size(65, 23)
        Me.CaptionLabel13.TabIndex = 27
        Me.CaptionLabel13.Text = "ALARM1"
        '
        'CaptionLabel14
        '
        Me.CaptionLabel14.Location = New System.Drawing.Point(16, 103)
        Me.CaptionLabel14.Name = "CaptionLabel14"
        Me.CaptionLabel14.Size = New System.Drawing.Size(57, 23)
        Me.CaptionLabel14.TabIndex = 26
        Me.CaptionLabel14.Text = StringTable.GetString(-1176785819)
        '
        'OptionGroup01
        '
        Me.OptionGroup01.BackColor = System.Drawing.Color.White
        Me.OptionGroup01.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionGroup01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionGroup01.Location = New System.Drawing.Point(852, 491)
        Me.OptionGroup01.Name = "OptionGroup01"
        Me.OptionGroup01.Size = New System.Drawing.Size(330, 60)
        Me.OptionGroup01.TabIndex = 137
        Me.OptionGroup01.Text = "SMS ALARM"
        Me.OptionGroup01.Controls.Add(Me.OptionCheck03)
        Me.OptionGroup01.Controls.Add(Me.OptionCheck04)
        '
        'OptionCheck03
        '
        Me.OptionCheck03.Location = New System.Drawing.Point(142, 23)
        Me.OptionCheck03.Name = "OptionCheck03"
        Me.OptionCheck03.Size = New System.Drawing.Size(181, 20)
        Me.OptionCheck03.TabIndex = 95
        Me.OptionCheck03.Text = "Pengirim SMS"
        '
        'OptionCheck04
        '
        Me.OptionCheck04.Location = New System.Drawing.Point(16, 23)
        Me.OptionCheck04.Name = "OptionCheck04"
        Me.OptionCheck04.Size = New System.Drawing.Size(120, 20)
        Me.OptionCheck04.TabIndex = 94
        Me.OptionCheck04.Text = "Pengirim SMS"
        '
        'InputText01
        '
        Me.InputText01.Location = New System.Drawing.Point(1070, 12)
        Me.InputText01.Name = "InputText01"
        Me.InputText01.Size = New System.Drawing.Size(17, 20)
        Me.InputText01.TabIndex = 0
        Me.InputText01.Visible = False
        '
        'CaptionLabel01
        '
        Me.CaptionLabel01.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel01.Location = New System.Drawing.Point(1102, 12)
        Me.CaptionLabel01.Name = "CaptionLabel01"
        Me.CaptionLabel01.Size = New System.Drawing.Size(17, 17)
        Me.CaptionLabel01.TabIndex = 4
        Me.CaptionLabel01.Visible = False
        '
        'CaptionLabel02
        '
        Me.CaptionLabel02.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel02.Location = New System.Drawing.Point(1214, 12)
        Me.CaptionLabel02.Name = "CaptionLabel02"
        Me.CaptionLabel02.Size = New System.Drawing.Size(17, 17)
        Me.CaptionLabel02.TabIndex = 3
        Me.CaptionLabel02.Visible = False
        '
        'CaptionLabel03
        '
        Me.CaptionLabel03.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel03.Location = New System.Drawing.Point(1142, 12)
        Me.CaptionLabel03.Name = "CaptionLabel03"
        Me.CaptionLabel03.Size = New System.Drawing.Size(17, 17)
        Me.CaptionLabel03.TabIndex = 2
        Me.CaptionLabel03.Visible = False
        '
        'CaptionLabel04
        '
        Me.CaptionLabel04.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel04.Location = New System.Drawing.Point(1182, 12)
        Me.CaptionLabel04.Name = "CaptionLabel04"
        Me.CaptionLabel04.Size = New System.Drawing.Size(17, 17)
        Me.CaptionLabel04.TabIndex = 1
        Me.CaptionLabel04.Visible = False
        '
        'OptionCheck01
        '
        Me.OptionCheck01.Location = New System.Drawing.Point(462, 540)
        Me.OptionCheck01.Name = "OptionCheck01"
        Me.OptionCheck01.Size = New System.Drawing.Size(150, 20)
        Me.OptionCheck01.TabIndex = 59
        '
        'OptionsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1234, 661)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "OptionsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.Controls.Add(Me.OptionGroup09)
        Me.Controls.Add(Me.OptionGroup10)
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(Me.OptionGroup02)
        Me.Controls.Add(Me.OptionGroup03)
        Me.Controls.Add(Me.OptionGroup04)
        Me.Controls.Add(Me.OptionGroup05)
        Me.Controls.Add(Me.OptionGroup06)
        Me.Controls.Add(Me.OptionGroup07)
        Me.Controls.Add(Me.OptionGroup08)
        Me.Controls.Add(Me.OptionGroup01)
        Me.Controls.Add(Me.InputText01)
        Me.Controls.Add(Me.CaptionLabel01)
        Me.Controls.Add(Me.CaptionLabel02)
        Me.Controls.Add(Me.CaptionLabel03)
        Me.Controls.Add(Me.CaptionLabel04)
        Me.Controls.Add(Me.OptionCheck01)
        CType(Me.ConfigWatcher, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionGroup09.ResumeLayout(False)
        Me.OptionGroup09.PerformLayout()
        Me.OptionGroup10.ResumeLayout(False)
        Me.OptionGroup10.PerformLayout()
        Me.ContentPanel.ResumeLayout(False)
        Me.OptionGroup02.ResumeLayout(False)
        Me.OptionGroup03.ResumeLayout(False)
        Me.OptionGroup04.ResumeLayout(False)
        Me.OptionGroup05.ResumeLayout(False)
        Me.OptionGroup06.ResumeLayout(False)
        Me.OptionGroup07.ResumeLayout(False)
        Me.OptionGroup07.PerformLayout()
        Me.OptionGroup08.ResumeLayout(False)
        Me.OptionGroup01.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
