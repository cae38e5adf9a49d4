<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Public _toolTip As System.Windows.Forms.ToolTip
    Public WithEvents InfoGroupBox As System.Windows.Forms.GroupBox
    Public WithEvents DescriptionLabel As System.Windows.Forms.Label
    Public WithEvents IconPictureBox As System.Windows.Forms.PictureBox
    Public WithEvents _lblInfo_3 As System.Windows.Forms.Label
    Public WithEvents _lblInfo_2 As System.Windows.Forms.Label
    Public WithEvents VersionLabel As System.Windows.Forms.Label
    Public WithEvents CopyrightLabel As System.Windows.Forms.Label
    Public WithEvents AuthorLabel As System.Windows.Forms.Label
    Public WithEvents TitleLabel As System.Windows.Forms.Label
    Public WithEvents _lblInfo_0 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutForm))
        Me._toolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.InfoGroupBox = New System.Windows.Forms.GroupBox()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.IconPictureBox = New System.Windows.Forms.PictureBox()
        Me._lblInfo_3 = New System.Windows.Forms.Label()
        Me._lblInfo_2 = New System.Windows.Forms.Label()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.CopyrightLabel = New System.Windows.Forms.Label()
        Me.AuthorLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me._lblInfo_0 = New System.Windows.Forms.Label()
        Me.BottomPanel = New System.Windows.Forms.Panel()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.InfoGroupBox.SuspendLayout()
        CType(Me.IconPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BottomPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'InfoGroupBox
        '
        Me.InfoGroupBox.BackColor = System.Drawing.Color.White
        Me.InfoGroupBox.Controls.Add(Me.DescriptionLabel)
        Me.InfoGroupBox.Controls.Add(Me.IconPictureBox)
        Me.InfoGroupBox.Controls.Add(Me._lblInfo_3)
        Me.InfoGroupBox.Controls.Add(Me._lblInfo_2)
        Me.InfoGroupBox.Controls.Add(Me.VersionLabel)
        Me.InfoGroupBox.Controls.Add(Me.CopyrightLabel)
        Me.InfoGroupBox.Controls.Add(Me.AuthorLabel)
        Me.InfoGroupBox.Controls.Add(Me.TitleLabel)
        Me.InfoGroupBox.Controls.Add(Me._lblInfo_0)
        Me.InfoGroupBox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoGroupBox.Location = New System.Drawing.Point(40, 40)
        Me.InfoGroupBox.Name = "Frame1"
        Me.InfoGroupBox.Padding = New System.Windows.Forms.Padding(0)
        Me.InfoGroupBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InfoGroupBox.Size = New System.Drawing.Size(859, 446)
        Me.InfoGroupBox.TabIndex = 0
        Me.InfoGroupBox.TabStop = False
        Me.InfoGroupBox.Text = "title"
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescriptionLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.DescriptionLabel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.ForeColor = System.Drawing.Color.Black
        Me.DescriptionLabel.Location = New System.Drawing.Point(80, 167)
        Me.DescriptionLabel.Name = "_Label1_1"
        Me.DescriptionLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DescriptionLabel.Size = New System.Drawing.Size(681, 50)
        Me.DescriptionLabel.TabIndex = 8
        Me.DescriptionLabel.Text = resources.GetString("_Label1_1.Text")
        '
        'IconPictureBox
        '
        Me.IconPictureBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.IconPictureBox.Image = Resources2.GetBitmap74()
        Me.IconPictureBox.Location = New System.Drawing.Point(20, 20)
        Me.IconPictureBox.Name = "Image1"
        Me.IconPictureBox.Size = New System.Drawing.Size(48, 48)
        Me.IconPictureBox.TabIndex = 9
        Me.IconPictureBox.TabStop = False
        '
        '_lblInfo_3
        '
        Me._lblInfo_3.BackColor = System.Drawing.Color.Transparent
        Me._lblInfo_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInfo_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInfo_3.ForeColor = System.Drawing.Color.Black
        Me._lblInfo_3.Location = New System.Drawing.Point(80, 326)
        Me._lblInfo_3.Name = "_lblInfo_3"
        Me._lblInfo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInfo_3.Size = New System.Drawing.Size(681, 81)
        Me._lblInfo_3.TabIndex = 7
        Me._lblInfo_3.Text = resources.GetString("_lblInfo_3.Text")
        '
        '_lblInfo_2
        '
        Me._lblInfo_2.BackColor = System.Drawing.Color.Transparent
        Me._lblInfo_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInfo_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInfo_2.ForeColor = System.Drawing.Color.Black
        Me._lblInfo_2.Location = New System.Drawing.Point(80, 247)
        Me._lblInfo_2.Name = "_lblInfo_2"
        Me._lblInfo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInfo_2.Size = New System.Drawing.Size(705, 49)
        Me._lblInfo_2.TabIndex = 6
        Me._lblInfo_2.Text = "Label2"
        '
        'VersionLabel
        '
        Me.VersionLabel.BackColor = System.Drawing.Color.Transparent
        Me.VersionLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.VersionLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.VersionLabel.ForeColor = System.Drawing.Color.Gray
        Me.VersionLabel.Location = New System.Drawing.Point(80, 124)
        Me.VersionLabel.Name = "_lblInfo_1"
        Me.VersionLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VersionLabel.Size = New System.Drawing.Size(250, 30)
        Me.VersionLabel.TabIndex = 5
        Me.VersionLabel.Text = "Versi"
        '
        'CopyrightLabel
        '
        Me.CopyrightLabel.BackColor = System.Drawing.Color.Transparent
        Me.CopyrightLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CopyrightLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.CopyrightLabel.ForeColor = System.Drawing.Color.Gray
        Me.CopyrightLabel.Location = New System.Drawing.Point(79, 217)
        Me.CopyrightLabel.Name = "lblDisclaimer"
        Me.CopyrightLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CopyrightLabel.Size = New System.Drawing.Size(250, 30)
        Me.CopyrightLabel.TabIndex = 4
        Me.CopyrightLabel.Text = "Label3"
        '
        'AuthorLabel
        '
        Me.AuthorLabel.BackColor = System.Drawing.Color.Transparent
        Me.AuthorLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.AuthorLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.AuthorLabel.ForeColor = System.Drawing.Color.Gray
        Me.AuthorLabel.Location = New System.Drawing.Point(79, 296)
        Me.AuthorLabel.Name = "Label1"
        Me.AuthorLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AuthorLabel.Size = New System.Drawing.Size(250, 30)
        Me.AuthorLabel.TabIndex = 3
        Me.AuthorLabel.Text = "Label1"
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TitleLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.TitleLabel.ForeColor = System.Drawing.Color.Gray
        Me.TitleLabel.Location = New System.Drawing.Point(80, 51)
        Me.TitleLabel.Name = "_lblInfo_4"
        Me.TitleLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TitleLabel.Size = New System.Drawing.Size(250, 30)
        Me.TitleLabel.TabIndex = 2
        Me.TitleLabel.Text = "ProductName"
        '
        '_lblInfo_0
        '
        Me._lblInfo_0.BackColor = System.Drawing.Color.Transparent
        Me._lblInfo_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInfo_0.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInfo_0.ForeColor = System.Drawing.Color.Black
        Me._lblInfo_0.Location = New System.Drawing.Point(80, 84)
        Me._lblInfo_0.Name = "_lblInfo_0"
        Me._lblInfo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInfo_0.Size = New System.Drawing.Size(681, 40)
        Me._lblInfo_0.TabIndex = 1
        Me._lblInfo_0.Text = "Label1"
        '
        'BottomPanel
        '
        Me.BottomPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.BottomPanel.Controls.Add(Me.CloseButton)
        Me.BottomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel.Location = New System.Drawing.Point(0, 523)
        Me.BottomPanel.Name = "Panel2"
        Me.BottomPanel.Size = New System.Drawing.Size(960, 60)
        Me.BottomPanel.TabIndex = 125
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.CloseButton.FlatAppearance.BorderSize = 0
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.CloseButton.Image = Resources2.GetBitmap39()
        Me.CloseButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CloseButton.Location = New System.Drawing.Point(10, 10)
        Me.CloseButton.Name = "cmdExit"
        Me.CloseButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CloseButton.Size = New System.Drawing.Size(150, 40)
        Me.CloseButton.TabIndex = 26
        Me.CloseButton.Text = "      Kembali"
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'AboutForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 583)
        Me.Controls.Add(Me.BottomPanel)
        Me.Controls.Add(Me.InfoGroupBox)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAbout"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "AboutBox"
        Me.InfoGroupBox.ResumeLayout(False)
        CType(Me.IconPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BottomPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BottomPanel As System.Windows.Forms.Panel
    Public WithEvents CloseButton As System.Windows.Forms.Button
End Class
