<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AboutDialog
    Inherits System.Windows.Forms.Form

    'Dispose sobrecarrega o método dispose de classe base para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutDialog))
        Me.InfoGroup = New System.Windows.Forms.GroupBox()
        Me.HiddenLabel1 = New System.Windows.Forms.Label()
        Me.HiddenLabel2 = New System.Windows.Forms.Label()
        Me.HiddenLabel3 = New System.Windows.Forms.Label()
        Me.HiddenLabel4 = New System.Windows.Forms.Label()
        Me.HiddenLabel5 = New System.Windows.Forms.Label()
        Me.HiddenLabel6 = New System.Windows.Forms.Label()
        Me.HiddenLabel7 = New System.Windows.Forms.Label()
        Me.HiddenLabel8 = New System.Windows.Forms.Label()
        Me.Item3Label = New System.Windows.Forms.Label()
        Me.Item4Label = New System.Windows.Forms.Label()
        Me.Item1Label = New System.Windows.Forms.Label()
        Me.HeaderLabel = New System.Windows.Forms.Label()
        Me.Item2Label = New System.Windows.Forms.Label()
        Me.SubheaderLabel = New System.Windows.Forms.Label()
        Me.LogoBox = New System.Windows.Forms.PictureBox()
        Me.FooterPanel = New System.Windows.Forms.Panel()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.InfoGroup.SuspendLayout()
        CType(Me.LogoBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FooterPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'InfoGroup
        '
        Me.InfoGroup.BackColor = System.Drawing.Color.White
        Me.InfoGroup.Controls.Add(Me.HiddenLabel1)
        Me.InfoGroup.Controls.Add(Me.HiddenLabel2)
        Me.InfoGroup.Controls.Add(Me.HiddenLabel3)
        Me.InfoGroup.Controls.Add(Me.HiddenLabel4)
        Me.InfoGroup.Controls.Add(Me.HiddenLabel5)
        Me.InfoGroup.Controls.Add(Me.HiddenLabel6)
        Me.InfoGroup.Controls.Add(Me.HiddenLabel7)
        Me.InfoGroup.Controls.Add(Me.HiddenLabel8)
        Me.InfoGroup.Controls.Add(Me.Item3Label)
        Me.InfoGroup.Controls.Add(Me.Item4Label)
        Me.InfoGroup.Controls.Add(Me.Item1Label)
        Me.InfoGroup.Controls.Add(Me.HeaderLabel)
        Me.InfoGroup.Controls.Add(Me.Item2Label)
        Me.InfoGroup.Controls.Add(Me.SubheaderLabel)
        Me.InfoGroup.Controls.Add(Me.LogoBox)
        Me.InfoGroup.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoGroup.Location = New System.Drawing.Point(40, 40)
        Me.InfoGroup.Name = "GroupBox1"
        Me.InfoGroup.Padding = New System.Windows.Forms.Padding(0)
        Me.InfoGroup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InfoGroup.Size = New System.Drawing.Size(1100, 350)
        Me.InfoGroup.TabIndex = 5
        Me.InfoGroup.TabStop = False
        '
        'HiddenLabel1
        '
        Me.HiddenLabel1.AutoSize = True
        Me.HiddenLabel1.Location = New System.Drawing.Point(978, 26)
        Me.HiddenLabel1.Name = "Label37"
        Me.HiddenLabel1.Size = New System.Drawing.Size(94, 15)
        Me.HiddenLabel1.TabIndex = 24
        Me.HiddenLabel1.Text = "Label37"
        Me.HiddenLabel1.Visible = False
        '
        'HiddenLabel2
        '
        Me.HiddenLabel2.AutoSize = True
        Me.HiddenLabel2.Location = New System.Drawing.Point(978, 53)
        Me.HiddenLabel2.Name = "Label36"
        Me.HiddenLabel2.Size = New System.Drawing.Size(71, 15)
        Me.HiddenLabel2.TabIndex = 23
        Me.HiddenLabel2.Text = "Label36"
        Me.HiddenLabel2.Visible = False
        '
        'HiddenLabel3
        '
        Me.HiddenLabel3.AutoSize = True
        Me.HiddenLabel3.Location = New System.Drawing.Point(867, 26)
        Me.HiddenLabel3.Name = "Label35"
        Me.HiddenLabel3.Size = New System.Drawing.Size(94, 15)
        Me.HiddenLabel3.TabIndex = 22
        Me.HiddenLabel3.Text = "Label35"
        Me.HiddenLabel3.Visible = False
        '
        'HiddenLabel4
        '
        Me.HiddenLabel4.AutoSize = True
        Me.HiddenLabel4.Location = New System.Drawing.Point(869, 53)
        Me.HiddenLabel4.Name = "Label34"
        Me.HiddenLabel4.Size = New System.Drawing.Size(71, 15)
        Me.HiddenLabel4.TabIndex = 21
        Me.HiddenLabel4.Text = "Label34"
        Me.HiddenLabel4.Visible = False
        '
        'HiddenLabel5
        '
        Me.HiddenLabel5.AutoSize = True
        Me.HiddenLabel5.Location = New System.Drawing.Point(739, 26)
        Me.HiddenLabel5.Name = "Label33"
        Me.HiddenLabel5.Size = New System.Drawing.Size(94, 15)
        Me.HiddenLabel5.TabIndex = 20
        Me.HiddenLabel5.Text = "Label33"
        Me.HiddenLabel5.Visible = False
        '
        'HiddenLabel6
        '
        Me.HiddenLabel6.AutoSize = True
        Me.HiddenLabel6.Location = New System.Drawing.Point(739, 59)
        Me.HiddenLabel6.Name = "Label31"
        Me.HiddenLabel6.Size = New System.Drawing.Size(71, 15)
        Me.HiddenLabel6.TabIndex = 19
        Me.HiddenLabel6.Text = "Label31"
        Me.HiddenLabel6.Visible = False
        '
        'HiddenLabel7
        '
        Me.HiddenLabel7.AutoSize = True
        Me.HiddenLabel7.Location = New System.Drawing.Point(617, 26)
        Me.HiddenLabel7.Name = "Label30"
        Me.HiddenLabel7.Size = New System.Drawing.Size(94, 15)
        Me.HiddenLabel7.TabIndex = 18
        Me.HiddenLabel7.Text = "Label30"
        Me.HiddenLabel7.Visible = False
        '
        'HiddenLabel8
        '
        Me.HiddenLabel8.AutoSize = True
        Me.HiddenLabel8.Location = New System.Drawing.Point(617, 59)
        Me.HiddenLabel8.Name = "Label29"
        Me.HiddenLabel8.Size = New System.Drawing.Size(71, 15)
        Me.HiddenLabel8.TabIndex = 17
        Me.HiddenLabel8.Text = "Label29"
        Me.HiddenLabel8.Visible = False
        '
        'Item3Label
        '
        Me.Item3Label.AutoSize = True
        Me.Item3Label.Location = New System.Drawing.Point(80, 199)
        Me.Item3Label.Name = "Label28"
        Me.Item3Label.Size = New System.Drawing.Size(94, 15)
        Me.Item3Label.TabIndex = 16
        Me.Item3Label.Text = "Label28"
        '
        'Item4Label
        '
        Me.Item4Label.AutoSize = True
        Me.Item4Label.Location = New System.Drawing.Point(80, 232)
        Me.Item4Label.Name = "Label27"
        Me.Item4Label.Size = New System.Drawing.Size(71, 15)
        Me.Item4Label.TabIndex = 15
        Me.Item4Label.Text = "Label27"
        '
        'Item1Label
        '
        Me.Item1Label.AutoSize = True
        Me.Item1Label.Location = New System.Drawing.Point(81, 132)
        Me.Item1Label.Name = "Label25"
        Me.Item1Label.Size = New System.Drawing.Size(94, 15)
        Me.Item1Label.TabIndex = 14
        Me.Item1Label.Text = "Label25"
        '
        'HeaderLabel
        '
        Me.HeaderLabel.AutoSize = True
        Me.HeaderLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HeaderLabel.ForeColor = System.Drawing.Color.Gray
        Me.HeaderLabel.Location = New System.Drawing.Point(80, 50)
        Me.HeaderLabel.Name = "Label24"
        Me.HeaderLabel.Size = New System.Drawing.Size(94, 15)
        Me.HeaderLabel.TabIndex = 13
        Me.HeaderLabel.Text = "Label24"
        '
        'Item2Label
        '
        Me.Item2Label.AutoSize = True
        Me.Item2Label.Location = New System.Drawing.Point(81, 166)
        Me.Item2Label.Name = "Label22"
        Me.Item2Label.Size = New System.Drawing.Size(71, 15)
        Me.Item2Label.TabIndex = 11
        Me.Item2Label.Text = "Label22"
        '
        'SubheaderLabel
        '
        Me.SubheaderLabel.AutoSize = True
        Me.SubheaderLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.SubheaderLabel.Location = New System.Drawing.Point(80, 90)
        Me.SubheaderLabel.Name = "Label17"
        Me.SubheaderLabel.Size = New System.Drawing.Size(71, 15)
        Me.SubheaderLabel.TabIndex = 10
        Me.SubheaderLabel.Text = "Label17"
        '
        'LogoBox
        '
        Me.LogoBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.LogoBox.Image = Resources2.GetBitmap74()
        Me.LogoBox.Location = New System.Drawing.Point(16, 16)
        Me.LogoBox.Name = "PictureBox3"
        Me.LogoBox.Size = New System.Drawing.Size(48, 48)
        Me.LogoBox.TabIndex = 9
        Me.LogoBox.TabStop = False
        '
        'FooterPanel
        '
        Me.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.FooterPanel.Controls.Add(Me.CloseButton)
        Me.FooterPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FooterPanel.Location = New System.Drawing.Point(0, 438)
        Me.FooterPanel.Name = "pnlbottom"
        Me.FooterPanel.Size = New System.Drawing.Size(1184, 60)
        Me.FooterPanel.TabIndex = 128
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
        Me.CloseButton.Name = "btnExportToExcel"
        Me.CloseButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CloseButton.Size = New System.Drawing.Size(150, 40)
        Me.CloseButton.TabIndex = 26
        Me.CloseButton.Text = "Enviar"
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'AboutDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1184, 498)
        Me.Controls.Add(Me.FooterPanel)
        Me.Controls.Add(Me.InfoGroup)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "AboutDialog"
        Me.Text = "Configurar DNS"
        Me.InfoGroup.ResumeLayout(False)
        Me.InfoGroup.PerformLayout()
        CType(Me.LogoBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FooterPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents InfoGroup As GroupBox
    Friend WithEvents HiddenLabel1 As Label
    Friend WithEvents HiddenLabel2 As Label
    Friend WithEvents HiddenLabel3 As Label
    Friend WithEvents HiddenLabel4 As Label
    Friend WithEvents HiddenLabel5 As Label
    Friend WithEvents HiddenLabel6 As Label
    Friend WithEvents HiddenLabel7 As Label
    Friend WithEvents HiddenLabel8 As Label
    Friend WithEvents Item3Label As Label
    Friend WithEvents Item4Label As Label
    Friend WithEvents Item1Label As Label
    Friend WithEvents HeaderLabel As Label
    Friend WithEvents Item2Label As Label
    Friend WithEvents SubheaderLabel As Label
    Public WithEvents LogoBox As PictureBox
    Friend WithEvents FooterPanel As Panel
    Public WithEvents CloseButton As Button
End Class
