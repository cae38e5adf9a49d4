''' <summary>
''' The program's list screen. Its InitializeComponent stands in DesktopToolForm.Designer.vb.
''' </summary>
Partial Class DesktopToolForm
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Declared without WithEvents, so no Handles clause can attach to the tool tip's events; a
    ''' handler for it would need AddHandler.
    ''' </summary>
    Friend toolTip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to each of these controls, and assigning a new object
    ''' to such a field moves those handlers from the old object to the new one.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents LayarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsExplorer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSOP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSPM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsBAPP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsBKI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsStok As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsDistribusi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsPusat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsRuang As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsUnit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsCabang As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsPelaporan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsLaporanUM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsLaporanPerHS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsLaporanSOP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsLaporanBIP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsLaporanBKI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsLaporanSKT01 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsLaporanSKT02 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsLaporanBAST As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsLogBook As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LaporanMaster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsPushMsg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsTentang As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsProfile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsUserMan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSyncData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsBackupDB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSecurity As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSQLC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsUploadCC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsInventory As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchBox As System.Windows.Forms.TextBox
    Friend WithEvents CategoryCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SortCombo As System.Windows.Forms.ComboBox
    Friend WithEvents PathCombo As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' ResultList and IconList are separate fields. A ListView shows images from an ImageList only
    ''' after one is assigned to its SmallImageList or LargeImageList.
    ''' </summary>
    Friend WithEvents ResultList As System.Windows.Forms.ListView
    Friend WithEvents IconList As System.Windows.Forms.ImageList
    ''' <summary>
    ''' The dialogs are kept as fields, so a single instance can be reused and keeps properties such
    ''' as FileName and InitialDirectory between calls to ShowDialog.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' The status strip's four labels are separate fields, so each one's text can be set on its own
    ''' without searching the strip's Items collection.
    ''' </summary>
    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents PositionStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CountStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MessageStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TimeStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SearchLabel As System.Windows.Forms.Label
    Friend WithEvents CategoryLabel As System.Windows.Forms.Label
    Friend WithEvents SortLabel As System.Windows.Forms.Label
    Friend WithEvents PathLabel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnFilter As System.Windows.Forms.Button
    ''' <summary>
    ''' A ProgressBar's Value must stay between Minimum and Maximum, and assigning a value outside
    ''' that range throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' btnlogout is declared as a Label, so it offers Label members only. A Label still raises
    ''' Click, but it takes no keyboard focus and has no DialogResult.
    ''' </summary>
    Friend WithEvents btnlogout As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

    ''' <summary>
    ''' Until InitializeComponent runs, every control field above is Nothing, so it must be the
    ''' first call here. Any Handles-bound handler is attached when its field is assigned and may
    ''' fire during InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
