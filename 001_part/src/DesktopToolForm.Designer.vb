Partial Class DesktopToolForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DesktopToolForm))
        Me.toolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.LayarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsExplorer = New System.Windows.Forms.ToolStripMenuItem
        Me.tsSOP = New System.Windows.Forms.ToolStripMenuItem
        Me.tsSPM = New System.Windows.Forms.ToolStripMenuItem
        Me.tsBAPP = New System.Windows.Forms.ToolStripMenuItem
        Me.tsBKI = New System.Windows.Forms.ToolStripMenuItem
        Me.tsStok = New System.Windows.Forms.ToolStripMenuItem
        Me.tsDistribusi = New System.Windows.Forms.ToolStripMenuItem
        Me.tsPusat = New System.Windows.Forms.ToolStripMenuItem
        Me.tsRuang = New System.Windows.Forms.ToolStripMenuItem
        Me.tsUnit = New System.Windows.Forms.ToolStripMenuItem
        Me.tsCabang = New System.Windows.Forms.ToolStripMenuItem
        Me.tsPelaporan = New System.Windows.Forms.ToolStripMenuItem
        Me.tsLaporanUM = New System.Windows.Forms.ToolStripMenuItem
        Me.tsLaporanPerHS = New System.Windows.Forms.ToolStripMenuItem
        Me.tsLaporanSOP = New System.Windows.Forms.ToolStripMenuItem
        Me.tsLaporanBIP = New System.Windows.Forms.ToolStripMenuItem
        Me.tsLaporanBKI = New System.Windows.Forms.ToolStripMenuItem
        Me.tsLaporanSKT01 = New System.Windows.Forms.ToolStripMenuItem
        Me.tsLaporanSKT02 = New System.Windows.Forms.ToolStripMenuItem
        Me.tsLaporanBAST = New System.Windows.Forms.ToolStripMenuItem
        Me.tsLogBook = New System.Windows.Forms.ToolStripMenuItem
        Me.LaporanMaster = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsPushMsg = New System.Windows.Forms.ToolStripMenuItem
        Me.tsTentang = New System.Windows.Forms.ToolStripMenuItem
        Me.tsProfile = New System.Windows.Forms.ToolStripMenuItem
        Me.tsUserMan = New System.Windows.Forms.ToolStripMenuItem
        Me.tsSyncData = New System.Windows.Forms.ToolStripMenuItem
        Me.tsBackupDB = New System.Windows.Forms.ToolStripMenuItem
        Me.tsSecurity = New System.Windows.Forms.ToolStripMenuItem
        Me.tsSQLC = New System.Windows.Forms.ToolStripMenuItem
        Me.tsUploadCC = New System.Windows.Forms.ToolStripMenuItem
        Me.tsInventory = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchBox = New System.Windows.Forms.TextBox
        Me.CategoryCombo = New System.Windows.Forms.ComboBox
        Me.SortCombo = New System.Windows.Forms.ComboBox
        Me.PathCombo = New System.Windows.Forms.ComboBox
        Me.ResultList = New System.Windows.Forms.ListView
        Me.IconList = New System.Windows.Forms.ImageList(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.StatusBar = New System.Windows.Forms.StatusStrip
        Me.PositionStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.CountStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.MessageStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.TimeStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.SearchLabel = New System.Windows.Forms.Label
        Me.CategoryLabel = New System.Windows.Forms.Label
        Me.SortLabel = New System.Windows.Forms.Label
        Me.PathLabel = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnFilter = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnlogout = New System.Windows.Forms.Label
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.MenuStrip1.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LayarToolStripMenuItem, Me.tsPelaporan, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(1209, 24)
        Me.MenuStrip1.TabIndex = 14
        '
        'LayarToolStripMenuItem
        '
        Me.LayarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsExplorer, Me.tsSOP, Me.tsSPM, Me.tsBAPP, Me.tsBKI, Me.tsStok, Me.tsDistribusi, Me.tsPusat, Me.tsRuang, Me.tsUnit, Me.tsCabang})
        Me.LayarToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayarToolStripMenuItem.Name = "LayarToolStripMenuItem"
        Me.LayarToolStripMenuItem.Size = New System.Drawing.Size(95, 20)
        Me.LayarToolStripMenuItem.Text = "Transaksi"
        '
        'tsExplorer
        '
        Me.tsExplorer.Name = "tsExplorer"
        Me.tsExplorer.Size = New System.Drawing.Size(180, 22)
        Me.tsExplorer.Text = "Explorer"
        '
        'tsSOP
        '
        Me.tsSOP.Name = "tsSOP"
        Me.tsSOP.Size = New System.Drawing.Size(180, 22)
        Me.tsSOP.Text = "SOP(IKP)"
        Me.tsSOP.Visible = False
        '
        'tsSPM
        '
        Me.tsSPM.Name = "tsSPM"
        Me.tsSPM.Size = New System.Drawing.Size(180, 22)
        Me.tsSPM.Text = "SPM"
        Me.tsSPM.Visible = False
        '
        'tsBAPP
        '
        Me.tsBAPP.Name = "tsBAPP"
        Me.tsBAPP.Size = New System.Drawing.Size(180, 22)
        Me.tsBAPP.Text = "BAPP"
        Me.tsBAPP.Visible = False
        '
        'tsBKI
        '
        Me.tsBKI.Name = "tsBKI"
        Me.tsBKI.Size = New System.Drawing.Size(180, 22)
        Me.tsBKI.Text = "BKI"
        Me.tsBKI.Visible = False
        '
        'tsStok
        '
        Me.tsStok.Name = "tsStok"
        Me.tsStok.Size = New System.Drawing.Size(180, 22)
        Me.tsStok.Text = "Stok Unit MFP"
        Me.tsStok.Visible = False
        '
        'tsDistribusi
        '
        Me.tsDistribusi.Name = "tsDistribusi"
        Me.tsDistribusi.Size = New System.Drawing.Size(180, 22)
        Me.tsDistribusi.Text = "Distribusi MFP"
        Me.tsDistribusi.Visible = False
        '
        'tsPusat
        '
        Me.tsPusat.Name = "tsPusat"
        Me.tsPusat.Size = New System.Drawing.Size(180, 22)
        Me.tsPusat.Text = "Pusat"
        Me.tsPusat.Visible = False
        '
        'tsRuang
        '
        Me.tsRuang.Name = "tsRuang"
        Me.tsRuang.Size = New System.Drawing.Size(180, 22)
        Me.tsRuang.Text = "Ruang"
        Me.tsRuang.Visible = False
        '
        'tsUnit
        '
        Me.tsUnit.Name = "tsUnit"
        Me.tsUnit.Size = New System.Drawing.Size(180, 22)
        Me.tsUnit.Text = "Unit"
        Me.tsUnit.Visible = False
        '
        'tsCabang
        '
        Me.tsCabang.Name = "tsCabang"
        Me.tsCabang.Size = New System.Drawing.Size(180, 22)
        Me.tsCabang.Text = "Cabang Pembantu"
        '
        'tsPelaporan
        '
        Me.tsPelaporan.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsLaporanUM, Me.tsLaporanPerHS, Me.tsLaporanSOP, Me.tsLaporanBIP, Me.tsLaporanBKI, Me.tsLaporanSKT01, Me.tsLaporanSKT02, Me.tsLaporanBAST, Me.tsLogBook, Me.LaporanMaster})
        Me.tsPelaporan.Name = "tsPelaporan"
        Me.tsPelaporan.Size = New System.Drawing.Size(82, 20)
        Me.tsPelaporan.Text = "Pelaporan"
        '
        'tsLaporanUM
        '
        Me.tsLaporanUM.Name = "tsLaporanUM"
        Me.tsLaporanUM.Size = New System.Drawing.Size(180, 22)
        Me.tsLaporanUM.Text = "Unit MFP"
        Me.tsLaporanUM.Visible = False
        '
        'tsLaporanPerHS
        '
        Me.tsLaporanPerHS.Name = "tsLaporanPerHS"
        Me.tsLaporanPerHS.Size = New System.Drawing.Size(180, 22)
        Me.tsLaporanPerHS.Text = "Laporan Per HS"
        Me.tsLaporanPerHS.Visible = False
        '
        'tsLaporanSOP
        '
        Me.tsLaporanSOP.Name = "tsLaporanSOP"
        Me.tsLaporanSOP.Size = New System.Drawing.Size(180, 22)
        Me.tsLaporanSOP.Text = "Laporan SOP"
        Me.tsLaporanSOP.Visible = False
        '
        'tsLaporanBIP
        '
        Me.tsLaporanBIP.Name = "tsLaporanBIP"
        Me.tsLaporanBIP.Size = New System.Drawing.Size(180, 22)
        Me.tsLaporanBIP.Text = "BIP"
        Me.tsLaporanBIP.Visible = False
        '
        'tsLaporanBKI
        '
        Me.tsLaporanBKI.Name = "tsLaporanBKI"
        Me.tsLaporanBKI.Size = New System.Drawing.Size(180, 22)
        Me.tsLaporanBKI.Text = "BKI"
        Me.tsLaporanBKI.Visible = False
        '
        'tsLaporanSKT01
        '
        Me.tsLaporanSKT01.Name = "tsLaporanSKT01"
        Me.tsLaporanSKT01.Size = New System.Drawing.Size(180, 22)
        Me.tsLaporanSKT01.Text = "SKT 1"
        Me.tsLaporanSKT01.Visible = False
        '
        'tsLaporanSKT02
        '
        Me.tsLaporanSKT02.Name = "tsLaporanSKT02"
        Me.tsLaporanSKT02.Size = New System.Drawing.Size(180, 22)
        Me.tsLaporanSKT02.Text = "SKT 2"
        Me.tsLaporanSKT02.Visible = False
        '
        'tsLaporanBAST
        '
        Me.tsLaporanBAST.Name = "tsLaporanBAST"
        Me.tsLaporanBAST.Size = New System.Drawing.Size(180, 22)
        Me.tsLaporanBAST.Text = "BAST"
        Me.tsLaporanBAST.Visible = False
        '
        'tsLogBook
        '
        Me.tsLogBook.Name = "tsLogBook"
        Me.tsLogBook.Size = New System.Drawing.Size(180, 22)
        Me.tsLogBook.Text = "Laporan LogBook"
        Me.tsLogBook.Visible = False
        '
        'LaporanMaster
        '
        Me.LaporanMaster.Name = "LaporanMaster"
        Me.LaporanMaster.Size = New System.Drawing.Size(180, 22)
        Me.LaporanMaster.Text = "Laporan"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsPushMsg, Me.tsTentang, Me.tsProfile, Me.tsUserMan, Me.tsSyncData, Me.tsBackupDB, Me.tsSecurity, Me.tsSQLC, Me.tsUploadCC, Me.tsInventory})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.HelpToolStripMenuItem.Text = "Setting"
        '
        'tsPushMsg
        '
        Me.tsPushMsg.Name = "tsPushMsg"
        Me.tsPushMsg.Size = New System.Drawing.Size(180, 22)
        Me.tsPushMsg.Text = "Push Message"
        Me.tsPushMsg.Visible = False
        '
        'tsTentang
        '
        Me.tsTentang.Name = "tsTentang"
        Me.tsTentang.Size = New System.Drawing.Size(180, 22)
        Me.tsTentang.Text = "About"
        Me.tsTentang.Visible = False
        '
        'tsProfile
        '
        Me.tsProfile.Name = "tsProfile"
        Me.tsProfile.Size = New System.Drawing.Size(180, 22)
        Me.tsProfile.Text = "Profile"
        Me.tsProfile.Visible = False
        '
        'tsUserMan
        '
        Me.tsUserMan.Name = "tsUserMan"
        Me.tsUserMan.Size = New System.Drawing.Size(180, 22)
        Me.tsUserMan.Text = "User Manual"
        Me.tsUserMan.Visible = False
        '
        'tsSyncData
        '
        Me.tsSyncData.Name = "tsSyncData"
        Me.tsSyncData.Size = New System.Drawing.Size(180, 22)
        Me.tsSyncData.Text = "Posting Data"
        Me.tsSyncData.Visible = False
        '
        'tsBackupDB
        '
        Me.tsBackupDB.Name = "tsBackupDB"
        Me.tsBackupDB.Size = New System.Drawing.Size(180, 22)
        Me.tsBackupDB.Text = "Backup Database"
        Me.tsBackupDB.Visible = False
        '
        'tsSecurity
        '
        Me.tsSecurity.Name = "tsSecurity"
        Me.tsSecurity.Size = New System.Drawing.Size(180, 22)
        Me.tsSecurity.Text = "Security Tool"
        Me.tsSecurity.Visible = False
        '
        'tsSQLC
        '
        Me.tsSQLC.Name = "tsSQLC"
        Me.tsSQLC.Size = New System.Drawing.Size(180, 22)
        Me.tsSQLC.Text = "SQL Command"
        Me.tsSQLC.Visible = False
        '
        'tsUploadCC
        '
        Me.tsUploadCC.Name = "tsUploadCC"
        Me.tsUploadCC.Size = New System.Drawing.Size(180, 22)
        Me.tsUploadCC.Text = "Kamling Online"
        Me.tsUploadCC.Visible = False
        '
        'tsInventory
        '
        Me.tsInventory.Name = "tsInventory"
        Me.tsInventory.Size = New System.Drawing.Size(180, 22)
        Me.tsInventory.Text = "Inventory"
        '
        'SearchBox
        '
        Me.SearchBox.AcceptsReturn = True
        Me.SearchBox.BackColor = System.Drawing.SystemColors.Window
        Me.SearchBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SearchBox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SearchBox.Location = New System.Drawing.Point(152, 80)
        Me.SearchBox.MaxLength = 0
        Me.SearchBox.Name = "tsSearch"
        Me.SearchBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SearchBox.Size = New System.Drawing.Size(145, 23)
        Me.SearchBox.TabIndex = 13
        '
        'CategoryCombo
        '
        Me.CategoryCombo.BackColor = System.Drawing.SystemColors.Window
        Me.CategoryCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.CategoryCombo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CategoryCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CategoryCombo.Location = New System.Drawing.Point(416, 80)
        Me.CategoryCombo.Name = "Combo_Area"
        Me.CategoryCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CategoryCombo.Size = New System.Drawing.Size(145, 23)
        Me.CategoryCombo.TabIndex = 8
        '
        'SortCombo
        '
        Me.SortCombo.BackColor = System.Drawing.SystemColors.Window
        Me.SortCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.SortCombo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SortCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SortCombo.Location = New System.Drawing.Point(416, 112)
        Me.SortCombo.Name = "Combo_Cab"
        Me.SortCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SortCombo.Size = New System.Drawing.Size(145, 23)
        Me.SortCombo.TabIndex = 7
        '
        'PathCombo
        '
        Me.PathCombo.BackColor = System.Drawing.SystemColors.Window
        Me.PathCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.PathCombo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PathCombo.Location = New System.Drawing.Point(152, 112)
        Me.PathCombo.Name = "Combo_StatusData"
        Me.PathCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PathCombo.Size = New System.Drawing.Size(145, 23)
        Me.PathCombo.TabIndex = 6
        '
        'ResultList
        '
        Me.ResultList.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ResultList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ResultList.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultList.ForeColor = System.Drawing.Color.Black
        Me.ResultList.FullRowSelect = True
        Me.ResultList.HideSelection = False
        Me.ResultList.Location = New System.Drawing.Point(80, 160)
        Me.ResultList.Name = "List_OID"
        Me.ResultList.OwnerDraw = True
        Me.ResultList.Size = New System.Drawing.Size(952, 357)
        Me.ResultList.TabIndex = 1
        Me.ResultList.UseCompatibleStateImageBehavior = False
        Me.ResultList.View = System.Windows.Forms.View.List
        '
        'IconList
        '
        Me.IconList.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.IconList.ImageSize = New System.Drawing.Size(16, 16)
        Me.IconList.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.InitialDirectory = "C:\"
        '
        'StatusBar
        '
        Me.StatusBar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PositionStatus, Me.CountStatus, Me.MessageStatus, Me.TimeStatus})
        Me.StatusBar.Location = New System.Drawing.Point(0, 601)
        Me.StatusBar.Name = "StatusStrip1"
        Me.StatusBar.Size = New System.Drawing.Size(1209, 30)
        Me.StatusBar.TabIndex = 0
        '
        'PositionStatus
        '
        Me.PositionStatus.AutoSize = False
        Me.PositionStatus.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.PositionStatus.BorderStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.PositionStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.PositionStatus.ForeColor = System.Drawing.Color.White
        Me.PositionStatus.Margin = New System.Windows.Forms.Padding(0)
        Me.PositionStatus.Name = "ToolStripStatusLabel1"
        Me.PositionStatus.Size = New System.Drawing.Size(298, 30)
        Me.PositionStatus.Spring = True
        Me.PositionStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CountStatus
        '
        Me.CountStatus.AutoSize = False
        Me.CountStatus.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.CountStatus.BorderStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.CountStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.CountStatus.ForeColor = System.Drawing.Color.White
        Me.CountStatus.Margin = New System.Windows.Forms.Padding(0)
        Me.CountStatus.Name = "toolAreaCount"
        Me.CountStatus.Size = New System.Drawing.Size(298, 30)
        Me.CountStatus.Spring = True
        Me.CountStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MessageStatus
        '
        Me.MessageStatus.AutoSize = False
        Me.MessageStatus.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.MessageStatus.BorderStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.MessageStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.MessageStatus.ForeColor = System.Drawing.Color.White
        Me.MessageStatus.Margin = New System.Windows.Forms.Padding(0)
        Me.MessageStatus.Name = "toolCabCount"
        Me.MessageStatus.Size = New System.Drawing.Size(298, 30)
        Me.MessageStatus.Spring = True
        Me.MessageStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TimeStatus
        '
        Me.TimeStatus.AutoSize = False
        Me.TimeStatus.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.TimeStatus.BorderStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.TimeStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TimeStatus.ForeColor = System.Drawing.Color.White
        Me.TimeStatus.Margin = New System.Windows.Forms.Padding(0)
        Me.TimeStatus.Name = "toolOIDCount"
        Me.TimeStatus.Size = New System.Drawing.Size(298, 30)
        Me.TimeStatus.Spring = True
        Me.TimeStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SearchLabel
        '
        Me.SearchLabel.BackColor = System.Drawing.Color.Transparent
        Me.SearchLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SearchLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchLabel.ForeColor = System.Drawing.Color.White
        Me.SearchLabel.Location = New System.Drawing.Point(320, 112)
        Me.SearchLabel.Name = "lblJumlahData"
        Me.SearchLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SearchLabel.Size = New System.Drawing.Size(89, 17)
        Me.SearchLabel.TabIndex = 12
        Me.SearchLabel.Text = "Candidate"
        '
        'CategoryLabel
        '
        Me.CategoryLabel.BackColor = System.Drawing.Color.Transparent
        Me.CategoryLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CategoryLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CategoryLabel.ForeColor = System.Drawing.Color.White
        Me.CategoryLabel.Location = New System.Drawing.Point(72, 112)
        Me.CategoryLabel.Name = "Label9"
        Me.CategoryLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CategoryLabel.Size = New System.Drawing.Size(73, 17)
        Me.CategoryLabel.TabIndex = 11
        Me.CategoryLabel.Text = "Status"
        '
        'SortLabel
        '
        Me.SortLabel.BackColor = System.Drawing.Color.Transparent
        Me.SortLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SortLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SortLabel.ForeColor = System.Drawing.Color.White
        Me.SortLabel.Location = New System.Drawing.Point(320, 80)
        Me.SortLabel.Name = "Label10"
        Me.SortLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SortLabel.Size = New System.Drawing.Size(65, 17)
        Me.SortLabel.TabIndex = 10
        Me.SortLabel.Text = "Area"
        '
        'PathLabel
        '
        Me.PathLabel.BackColor = System.Drawing.Color.Transparent
        Me.PathLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PathLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathLabel.ForeColor = System.Drawing.Color.White
        Me.PathLabel.Location = New System.Drawing.Point(72, 80)
        Me.PathLabel.Name = "Label11"
        Me.PathLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PathLabel.Size = New System.Drawing.Size(73, 17)
        Me.PathLabel.TabIndex = 9
        Me.PathLabel.Text = "Pencarian"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnFilter)
        Me.Panel1.Controls.Add(Me.ProgressBar1)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 541)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1209, 60)
        Me.Panel1.TabIndex = 15
        '
        'btnFilter
        '
        Me.btnFilter.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btnFilter.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnFilter.FlatAppearance.BorderSize = 0
        Me.btnFilter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFilter.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFilter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.btnFilter.Image = Resources2.GetBitmap72()
        Me.btnFilter.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFilter.Location = New System.Drawing.Point(166, 10)
        Me.btnFilter.Name = "btnFilter"
        Me.btnFilter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnFilter.Size = New System.Drawing.Size(150, 40)
        Me.btnFilter.TabIndex = 7
        Me.btnFilter.Text = "TAMPILKAN"
        Me.btnFilter.UseVisualStyleBackColor = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ProgressBar1.Location = New System.Drawing.Point(485, 19)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(547, 5)
        Me.ProgressBar1.TabIndex = 6
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.Button4.Image = Resources2.GetBitmap39()
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.Location = New System.Drawing.Point(1047, 10)
        Me.Button4.Name = "Button4"
        Me.Button4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button4.Size = New System.Drawing.Size(150, 40)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "SELESAI"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.Button1.Image = Resources2.GetBitmap43()
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(10, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(150, 40)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "ULANGI"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnlogout
        '
        Me.btnlogout.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.btnlogout.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnlogout.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnlogout.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnlogout.ForeColor = System.Drawing.Color.White
        Me.btnlogout.Location = New System.Drawing.Point(0, 24)
        Me.btnlogout.Name = "btnlogout"
        Me.btnlogout.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnlogout.Size = New System.Drawing.Size(1209, 40)
        Me.btnlogout.TabIndex = 201
        Me.btnlogout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DesktopToolForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1209, 631)
        Me.Controls.Add(Me.btnlogout)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.SearchBox)
        Me.Controls.Add(Me.CategoryCombo)
        Me.Controls.Add(Me.SortCombo)
        Me.Controls.Add(Me.PathCombo)
        Me.Controls.Add(Me.ResultList)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.SearchLabel)
        Me.Controls.Add(Me.CategoryLabel)
        Me.Controls.Add(Me.SortLabel)
        Me.Controls.Add(Me.PathLabel)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(15, 58)
        Me.Name = "DesktopToolForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Periksa Data 2014"
        Me.TopMost = True
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
