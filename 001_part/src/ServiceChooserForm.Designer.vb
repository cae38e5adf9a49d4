<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ServiceChooserForm
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ServiceChooserForm))
        Me.HelpTooltip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ExtraValueBox = New System.Windows.Forms.TextBox()
        Me.SecondValueBox = New System.Windows.Forms.TextBox()
        Me.FirstValueBox = New System.Windows.Forms.TextBox()
        Me.MainValueBox = New System.Windows.Forms.TextBox()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.OptionGroupOne = New System.Windows.Forms.GroupBox()
        Me.OptionOneButton = New System.Windows.Forms.Button()
        Me.OptionOneLabel = New System.Windows.Forms.Label()
        Me.OptionOnePicture = New System.Windows.Forms.PictureBox()
        Me.OptionGroupTwo = New System.Windows.Forms.GroupBox()
        Me.OptionTwoButton = New System.Windows.Forms.Button()
        Me.OptionTwoLabel = New System.Windows.Forms.Label()
        Me.OptionTwoPicture = New System.Windows.Forms.PictureBox()
        Me.OptionGroupThree = New System.Windows.Forms.GroupBox()
        Me.OptionThreeButton = New System.Windows.Forms.Button()
        Me.OptionThreeLabel = New System.Windows.Forms.Label()
        Me.OptionThreePicture = New System.Windows.Forms.PictureBox()
        Me.LogoPicture = New System.Windows.Forms.PictureBox()
        Me.SubtitleLabel = New System.Windows.Forms.Label()
        Me.BottomPanel = New System.Windows.Forms.Panel()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.OptionGroupOne.SuspendLayout()
        CType(Me.OptionOnePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionGroupTwo.SuspendLayout()
        CType(Me.OptionTwoPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionGroupThree.SuspendLayout()
        CType(Me.OptionThreePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BottomPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ExtraValueBox
        '
        Me.ExtraValueBox.AcceptsReturn = True
        Me.ExtraValueBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ExtraValueBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ExtraValueBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtraValueBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ExtraValueBox.Location = New System.Drawing.Point(350, 30)
        Me.ExtraValueBox.MaxLength = 0
        Me.ExtraValueBox.Name = "txtNum"
        Me.ExtraValueBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExtraValueBox.Size = New System.Drawing.Size(8, 20)
        Me.ExtraValueBox.TabIndex = 3
        Me.ExtraValueBox.Text = "txtNum"
        Me.ExtraValueBox.Visible = False
        '
        'SecondValueBox
        '
        Me.SecondValueBox.AcceptsReturn = True
        Me.SecondValueBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SecondValueBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SecondValueBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondValueBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SecondValueBox.Location = New System.Drawing.Point(398, 30)
        Me.SecondValueBox.MaxLength = 0
        Me.SecondValueBox.Name = "txtRue"
        Me.SecondValueBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SecondValueBox.Size = New System.Drawing.Size(8, 20)
        Me.SecondValueBox.TabIndex = 2
        Me.SecondValueBox.Text = "txtRue"
        Me.SecondValueBox.Visible = False
        '
        'FirstValueBox
        '
        Me.FirstValueBox.AcceptsReturn = True
        Me.FirstValueBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FirstValueBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FirstValueBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstValueBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FirstValueBox.Location = New System.Drawing.Point(366, 30)
        Me.FirstValueBox.MaxLength = 0
        Me.FirstValueBox.Name = "txtVille"
        Me.FirstValueBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FirstValueBox.Size = New System.Drawing.Size(8, 20)
        Me.FirstValueBox.TabIndex = 1
        Me.FirstValueBox.Text = "txtVille"
        Me.FirstValueBox.Visible = False
        '
        'MainValueBox
        '
        Me.MainValueBox.AcceptsReturn = True
        Me.MainValueBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MainValueBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MainValueBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainValueBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MainValueBox.Location = New System.Drawing.Point(382, 30)
        Me.MainValueBox.MaxLength = 0
        Me.MainValueBox.Name = "txtPays"
        Me.MainValueBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MainValueBox.Size = New System.Drawing.Size(10, 20)
        Me.MainValueBox.TabIndex = 0
        Me.MainValueBox.Text = "txtPays"
        Me.MainValueBox.Visible = False
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TitleLabel.Font = New System.Drawing.Font("Lucida Bright", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Black
        Me.TitleLabel.Location = New System.Drawing.Point(47, 30)
        Me.TitleLabel.Name = "Label18"
        Me.TitleLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TitleLabel.Size = New System.Drawing.Size(281, 25)
        Me.TitleLabel.TabIndex = 19
        '
        'OptionGroupOne
        '
        Me.OptionGroupOne.BackColor = System.Drawing.Color.White
        Me.OptionGroupOne.Controls.Add(Me.OptionOneButton)
        Me.OptionGroupOne.Controls.Add(Me.OptionOneLabel)
        Me.OptionGroupOne.Controls.Add(Me.OptionOnePicture)
        Me.OptionGroupOne.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionGroupOne.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionGroupOne.Location = New System.Drawing.Point(40, 242)
        Me.OptionGroupOne.Name = "GroupBox17"
        Me.OptionGroupOne.Padding = New System.Windows.Forms.Padding(0)
        Me.OptionGroupOne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionGroupOne.Size = New System.Drawing.Size(334, 73)
        Me.OptionGroupOne.TabIndex = 141
        Me.OptionGroupOne.TabStop = False
        '
        'OptionOneButton
        '
        Me.OptionOneButton.BackColor = System.Drawing.Color.White
        Me.OptionOneButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionOneButton.FlatAppearance.BorderSize = 0
        Me.OptionOneButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptionOneButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionOneButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.OptionOneButton.Location = New System.Drawing.Point(153, 16)
        Me.OptionOneButton.Name = "cmdOKRue"
        Me.OptionOneButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionOneButton.Size = New System.Drawing.Size(150, 40)
        Me.OptionOneButton.TabIndex = 17
        Me.OptionOneButton.Text = "Ok"
        Me.OptionOneButton.UseVisualStyleBackColor = False
        '
        'OptionOneLabel
        '
        Me.OptionOneLabel.BackColor = System.Drawing.Color.Transparent
        Me.OptionOneLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionOneLabel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionOneLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionOneLabel.Location = New System.Drawing.Point(64, 30)
        Me.OptionOneLabel.Name = "Label54"
        Me.OptionOneLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionOneLabel.Size = New System.Drawing.Size(97, 17)
        Me.OptionOneLabel.TabIndex = 18
        Me.OptionOneLabel.Text = "Type de rue"
        '
        'OptionOnePicture
        '
        Me.OptionOnePicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionOnePicture.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.OptionOnePicture.Location = New System.Drawing.Point(10, 16)
        Me.OptionOnePicture.Name = "PictureBox1"
        Me.OptionOnePicture.Size = New System.Drawing.Size(48, 48)
        Me.OptionOnePicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.OptionOnePicture.TabIndex = 19
        Me.OptionOnePicture.TabStop = False
        '
        'OptionGroupTwo
        '
        Me.OptionGroupTwo.BackColor = System.Drawing.Color.White
        Me.OptionGroupTwo.Controls.Add(Me.OptionTwoButton)
        Me.OptionGroupTwo.Controls.Add(Me.OptionTwoLabel)
        Me.OptionGroupTwo.Controls.Add(Me.OptionTwoPicture)
        Me.OptionGroupTwo.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionGroupTwo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionGroupTwo.Location = New System.Drawing.Point(40, 84)
        Me.OptionGroupTwo.Name = "GroupBox16"
        Me.OptionGroupTwo.Padding = New System.Windows.Forms.Padding(0)
        Me.OptionGroupTwo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionGroupTwo.Size = New System.Drawing.Size(334, 73)
        Me.OptionGroupTwo.TabIndex = 140
        Me.OptionGroupTwo.TabStop = False
        '
        'OptionTwoButton
        '
        Me.OptionTwoButton.BackColor = System.Drawing.Color.White
        Me.OptionTwoButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionTwoButton.FlatAppearance.BorderSize = 0
        Me.OptionTwoButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptionTwoButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionTwoButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.OptionTwoButton.Location = New System.Drawing.Point(153, 19)
        Me.OptionTwoButton.Name = "cmdOKVille"
        Me.OptionTwoButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionTwoButton.Size = New System.Drawing.Size(150, 40)
        Me.OptionTwoButton.TabIndex = 14
        Me.OptionTwoButton.Text = "Ok"
        Me.OptionTwoButton.UseVisualStyleBackColor = False
        '
        'OptionTwoLabel
        '
        Me.OptionTwoLabel.BackColor = System.Drawing.Color.Transparent
        Me.OptionTwoLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionTwoLabel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionTwoLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionTwoLabel.Location = New System.Drawing.Point(72, 32)
        Me.OptionTwoLabel.Name = "Label53"
        Me.OptionTwoLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionTwoLabel.Size = New System.Drawing.Size(65, 17)
        Me.OptionTwoLabel.TabIndex = 15
        Me.OptionTwoLabel.Text = "Ville"
        '
        'OptionTwoPicture
        '
        Me.OptionTwoPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionTwoPicture.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.OptionTwoPicture.Location = New System.Drawing.Point(10, 16)
        Me.OptionTwoPicture.Name = "PictureBox4"
        Me.OptionTwoPicture.Size = New System.Drawing.Size(48, 48)
        Me.OptionTwoPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.OptionTwoPicture.TabIndex = 16
        Me.OptionTwoPicture.TabStop = False
        '
        'OptionGroupThree
        '
        Me.OptionGroupThree.BackColor = System.Drawing.Color.White
        Me.OptionGroupThree.Controls.Add(Me.OptionThreeButton)
        Me.OptionGroupThree.Controls.Add(Me.OptionThreeLabel)
        Me.OptionGroupThree.Controls.Add(Me.OptionThreePicture)
        Me.OptionGroupThree.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionGroupThree.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionGroupThree.Location = New System.Drawing.Point(40, 163)
        Me.OptionGroupThree.Name = "GroupBox13"
        Me.OptionGroupThree.Padding = New System.Windows.Forms.Padding(0)
        Me.OptionGroupThree.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionGroupThree.Size = New System.Drawing.Size(334, 73)
        Me.OptionGroupThree.TabIndex = 139
        Me.OptionGroupThree.TabStop = False
        '
        'OptionThreeButton
        '
        Me.OptionThreeButton.BackColor = System.Drawing.Color.White
        Me.OptionThreeButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionThreeButton.FlatAppearance.BorderSize = 0
        Me.OptionThreeButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptionThreeButton.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionThreeButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.OptionThreeButton.Location = New System.Drawing.Point(153, 24)
        Me.OptionThreeButton.Name = "cmdOKPays"
        Me.OptionThreeButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionThreeButton.Size = New System.Drawing.Size(150, 40)
        Me.OptionThreeButton.TabIndex = 11
        Me.OptionThreeButton.Text = "Ok"
        Me.OptionThreeButton.UseVisualStyleBackColor = False
        '
        'OptionThreeLabel
        '
        Me.OptionThreeLabel.BackColor = System.Drawing.Color.Transparent
        Me.OptionThreeLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionThreeLabel.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionThreeLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionThreeLabel.Location = New System.Drawing.Point(64, 32)
        Me.OptionThreeLabel.Name = "Label52"
        Me.OptionThreeLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionThreeLabel.Size = New System.Drawing.Size(97, 17)
        Me.OptionThreeLabel.TabIndex = 12
        Me.OptionThreeLabel.Text = "Pays"
        '
        'OptionThreePicture
        '
        Me.OptionThreePicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionThreePicture.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.OptionThreePicture.Location = New System.Drawing.Point(10, 16)
        Me.OptionThreePicture.Name = "PictureBox3"
        Me.OptionThreePicture.Size = New System.Drawing.Size(48, 48)
        Me.OptionThreePicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.OptionThreePicture.TabIndex = 13
        Me.OptionThreePicture.TabStop = False
        '
        'LogoPicture
        '
        Me.LogoPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.LogoPicture.Image = Resources2.GetBitmap26()
        Me.LogoPicture.Location = New System.Drawing.Point(40, 30)
        Me.LogoPicture.Name = "PictureBox2"
        Me.LogoPicture.Size = New System.Drawing.Size(48, 48)
        Me.LogoPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPicture.TabIndex = 138
        Me.LogoPicture.TabStop = False
        '
        'SubtitleLabel
        '
        Me.SubtitleLabel.AutoSize = True
        Me.SubtitleLabel.Font = New System.Drawing.Font("Lucida Bright", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubtitleLabel.ForeColor = System.Drawing.Color.Gray
        Me.SubtitleLabel.Location = New System.Drawing.Point(94, 56)
        Me.SubtitleLabel.Name = "Label51"
        Me.SubtitleLabel.Size = New System.Drawing.Size(145, 22)
        Me.SubtitleLabel.TabIndex = 137
        Me.SubtitleLabel.Text = "Saisir l'adresse"
        '
        'BottomPanel
        '
        Me.BottomPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.BottomPanel.Controls.Add(Me.CloseButton)
        Me.BottomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel.Location = New System.Drawing.Point(0, 351)
        Me.BottomPanel.Name = "Panel1"
        Me.BottomPanel.Size = New System.Drawing.Size(734, 60)
        Me.BottomPanel.TabIndex = 142
        '
        'CloseButton
        '
        Me.CloseButton.FlatAppearance.BorderSize = 0
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Font = New System.Drawing.Font("Trebuchet MS", 11.25!)
        Me.CloseButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.CloseButton.Image = Resources2.GetBitmap39()
        Me.CloseButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CloseButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CloseButton.Location = New System.Drawing.Point(10, 10)
        Me.CloseButton.Name = "Button4"
        Me.CloseButton.Size = New System.Drawing.Size(150, 40)
        Me.CloseButton.TabIndex = 124
        Me.CloseButton.Text = "Retour"
        Me.CloseButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'ServiceChooserForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(734, 411)
        Me.Controls.Add(Me.BottomPanel)
        Me.Controls.Add(Me.OptionGroupOne)
        Me.Controls.Add(Me.OptionGroupTwo)
        Me.Controls.Add(Me.OptionGroupThree)
        Me.Controls.Add(Me.LogoPicture)
        Me.Controls.Add(Me.SubtitleLabel)
        Me.Controls.Add(Me.ExtraValueBox)
        Me.Controls.Add(Me.SecondValueBox)
        Me.Controls.Add(Me.FirstValueBox)
        Me.Controls.Add(Me.MainValueBox)
        Me.Controls.Add(Me.TitleLabel)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Segoe UI Light", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(-20, 18)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ac"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Numéro de tél. associé au service de recherche internet"
        Me.TopMost = True
        Me.OptionGroupOne.ResumeLayout(False)
        Me.OptionGroupOne.PerformLayout()
        CType(Me.OptionOnePicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionGroupTwo.ResumeLayout(False)
        Me.OptionGroupTwo.PerformLayout()
        CType(Me.OptionTwoPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionGroupThree.ResumeLayout(False)
        Me.OptionGroupThree.PerformLayout()
        CType(Me.OptionThreePicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BottomPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public HelpTooltip As System.Windows.Forms.ToolTip
    Public WithEvents ExtraValueBox As TextBox
    Public WithEvents SecondValueBox As TextBox
    Public WithEvents FirstValueBox As TextBox
    Public WithEvents MainValueBox As TextBox
    Public WithEvents TitleLabel As Label
    Public WithEvents OptionGroupOne As GroupBox
    Public WithEvents OptionOneButton As Button
    Public WithEvents OptionOneLabel As Label
    Public WithEvents OptionOnePicture As PictureBox
    Public WithEvents OptionGroupTwo As GroupBox
    Public WithEvents OptionTwoButton As Button
    Public WithEvents OptionTwoLabel As Label
    Public WithEvents OptionTwoPicture As PictureBox
    Public WithEvents OptionGroupThree As GroupBox
    Public WithEvents OptionThreeButton As Button
    Public WithEvents OptionThreeLabel As Label
    Public WithEvents OptionThreePicture As PictureBox
    Public WithEvents LogoPicture As PictureBox
    Friend WithEvents SubtitleLabel As Label
    Friend WithEvents BottomPanel As Panel
    Friend WithEvents CloseButton As Button
End Class
