<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DetailsForm2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public HelpTip As System.Windows.Forms.ToolTip
    Public WithEvents SideFieldTwo As System.Windows.Forms.TextBox
    Public WithEvents SideFieldThree As System.Windows.Forms.TextBox
    Public WithEvents SideFieldFour As System.Windows.Forms.TextBox
    Public WithEvents SideFieldOne As System.Windows.Forms.TextBox
    Public WithEvents SideLabelTwo As System.Windows.Forms.Label
    Public WithEvents SideLabelThree As System.Windows.Forms.Label
    Public WithEvents SideLabelFour As System.Windows.Forms.Label
    Public WithEvents SideLabelOne As System.Windows.Forms.Label
    Public WithEvents SideGroup As System.Windows.Forms.GroupBox
    Public WithEvents LowerFieldTwo As System.Windows.Forms.TextBox
    Public WithEvents LowerFieldOne As System.Windows.Forms.TextBox
    Public WithEvents LowerLabelTwo As System.Windows.Forms.Label
    Public WithEvents LowerLabelOne As System.Windows.Forms.Label
    Public WithEvents LowerGroup As System.Windows.Forms.GroupBox
    Public WithEvents TopFieldTwo As System.Windows.Forms.TextBox
    Public WithEvents TopFieldOne As System.Windows.Forms.TextBox
    Public WithEvents TopLabelTwo As System.Windows.Forms.Label
    Public WithEvents TopLabelOne As System.Windows.Forms.Label
    Public WithEvents TopGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FooterPanel As System.Windows.Forms.Panel
    Public WithEvents CloseButton As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DetailsForm2))
        Me.HelpTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SideGroup = New System.Windows.Forms.GroupBox
        Me.SideFieldTwo = New System.Windows.Forms.TextBox
        Me.SideFieldThree = New System.Windows.Forms.TextBox
        Me.SideFieldFour = New System.Windows.Forms.TextBox
        Me.SideFieldOne = New System.Windows.Forms.TextBox
        Me.SideLabelTwo = New System.Windows.Forms.Label
        Me.SideLabelThree = New System.Windows.Forms.Label
        Me.SideLabelFour = New System.Windows.Forms.Label
        Me.SideLabelOne = New System.Windows.Forms.Label
        Me.LowerGroup = New System.Windows.Forms.GroupBox
        Me.LowerFieldTwo = New System.Windows.Forms.TextBox
        Me.LowerFieldOne = New System.Windows.Forms.TextBox
        Me.LowerLabelTwo = New System.Windows.Forms.Label
        Me.LowerLabelOne = New System.Windows.Forms.Label
        Me.TopGroup = New System.Windows.Forms.GroupBox
        Me.TopFieldTwo = New System.Windows.Forms.TextBox
        Me.TopFieldOne = New System.Windows.Forms.TextBox
        Me.TopLabelTwo = New System.Windows.Forms.Label
        Me.TopLabelOne = New System.Windows.Forms.Label
        Me.FooterPanel = New System.Windows.Forms.Panel
        Me.CloseButton = New System.Windows.Forms.Button
        Me.SideGroup.SuspendLayout()
        Me.LowerGroup.SuspendLayout()
        Me.TopGroup.SuspendLayout()
        Me.FooterPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'SideGroup
        '
        Me.SideGroup.BackColor = System.Drawing.Color.White
        Me.SideGroup.Controls.Add(Me.SideFieldTwo)
        Me.SideGroup.Controls.Add(Me.SideFieldThree)
        Me.SideGroup.Controls.Add(Me.SideFieldFour)
        Me.SideGroup.Controls.Add(Me.SideFieldOne)
        Me.SideGroup.Controls.Add(Me.SideLabelTwo)
        Me.SideGroup.Controls.Add(Me.SideLabelThree)
        Me.SideGroup.Controls.Add(Me.SideLabelFour)
        Me.SideGroup.Controls.Add(Me.SideLabelOne)
        Me.SideGroup.Font = New System.Drawing.Font("Thoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SideGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SideGroup.Location = New System.Drawing.Point(527, 44)
        Me.SideGroup.Name = "SideGroup"
        Me.SideGroup.Padding = New System.Windows.Forms.Padding(0)
        Me.SideGroup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SideGroup.Size = New System.Drawing.Size(433, 252)
        Me.SideGroup.TabIndex = 5
        Me.SideGroup.TabStop = False
        Me.SideGroup.Text = "Database Connection"
        '
        'SideFieldTwo
        '
        Me.SideFieldTwo.AcceptsReturn = True
        Me.SideFieldTwo.BackColor = System.Drawing.Color.White
        Me.SideFieldTwo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SideFieldTwo.Enabled = False
        Me.SideFieldTwo.Font = New System.Drawing.Font("Thoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SideFieldTwo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SideFieldTwo.Location = New System.Drawing.Point(136, 72)
        Me.SideFieldTwo.MaxLength = 0
        Me.SideFieldTwo.Name = "SideFieldTwo"
        Me.SideFieldTwo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SideFieldTwo.Size = New System.Drawing.Size(281, 23)
        Me.SideFieldTwo.TabIndex = 9
        '
        'SideFieldThree
        '
        Me.SideFieldThree.AcceptsReturn = True
        Me.SideFieldThree.BackColor = System.Drawing.Color.White
        Me.SideFieldThree.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SideFieldThree.Enabled = False
        Me.SideFieldThree.Font = New System.Drawing.Font("Thoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SideFieldThree.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SideFieldThree.Location = New System.Drawing.Point(136, 104)
        Me.SideFieldThree.MaxLength = 0
        Me.SideFieldThree.Name = "SideFieldThree"
        Me.SideFieldThree.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SideFieldThree.Size = New System.Drawing.Size(281, 23)
        Me.SideFieldThree.TabIndex = 8
        '
        'SideFieldFour
        '
        Me.SideFieldFour.AcceptsReturn = True
        Me.SideFieldFour.BackColor = System.Drawing.Color.White
        Me.SideFieldFour.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SideFieldFour.Enabled = False
        Me.SideFieldFour.Font = New System.Drawing.Font("Thoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SideFieldFour.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SideFieldFour.Location = New System.Drawing.Point(136, 136)
        Me.SideFieldFour.MaxLength = 0
        Me.SideFieldFour.Name = "SideFieldFour"
        Me.SideFieldFour.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SideFieldFour.Size = New System.Drawing.Size(281, 23)
        Me.SideFieldFour.TabIndex = 7
        '
        'SideFieldOne
        '
        Me.SideFieldOne.AcceptsReturn = True
        Me.SideFieldOne.BackColor = System.Drawing.Color.White
        Me.SideFieldOne.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SideFieldOne.Enabled = False
        Me.SideFieldOne.Font = New System.Drawing.Font("Thoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SideFieldOne.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SideFieldOne.Location = New System.Drawing.Point(136, 40)
        Me.SideFieldOne.MaxLength = 0
        Me.SideFieldOne.Name = "SideFieldOne"
        Me.SideFieldOne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SideFieldOne.Size = New System.Drawing.Size(281, 23)
        Me.SideFieldOne.TabIndex = 6
        '
        'SideLabelTwo
        '
        Me.SideLabelTwo.BackColor = System.Drawing.Color.White
        Me.SideLabelTwo.Cursor = System.Windows.Forms.Cursors.Default
        Me.SideLabelTwo.Font = New System.Drawing.Font("Thoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SideLabelTwo.ForeColor = System.Drawing.Color.Black
        Me.SideLabelTwo.Location = New System.Drawing.Point(40, 72)
        Me.SideLabelTwo.Name = "SideLabelTwo"
        Me.SideLabelTwo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SideLabelTwo.Size = New System.Drawing.Size(33, 17)
        Me.SideLabelTwo.TabIndex = 17
        Me.SideLabelTwo.Text = "Username :"
        '
        'SideLabelThree
        '
        Me.SideLabelThree.BackColor = System.Drawing.Color.White
        Me.SideLabelThree.Cursor = System.Windows.Forms.Cursors.Default
        Me.SideLabelThree.Font = New System.Drawing.Font("Thoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SideLabelThree.ForeColor = System.Drawing.Color.Black
        Me.SideLabelThree.Location = New System.Drawing.Point(40, 104)
        Me.SideLabelThree.Name = "SideLabelThree"
        Me.SideLabelThree.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SideLabelThree.Size = New System.Drawing.Size(41, 17)
        Me.SideLabelThree.TabIndex = 16
        Me.SideLabelThree.Text = "Password :"
        '
        'SideLabelFour
        '
        Me.SideLabelFour.BackColor = System.Drawing.Color.White
        Me.SideLabelFour.Cursor = System.Windows.Forms.Cursors.Default
        Me.SideLabelFour.Font = New System.Drawing.Font("Thoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SideLabelFour.ForeColor = System.Drawing.Color.Black
        Me.SideLabelFour.Location = New System.Drawing.Point(40, 136)
        Me.SideLabelFour.Name = "SideLabelFour"
        Me.SideLabelFour.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SideLabelFour.Size = New System.Drawing.Size(49, 17)
        Me.SideLabelFour.TabIndex = 15
        Me.SideLabelFour.Text = "TNS : "
        '
        'SideLabelOne
        '
        Me.SideLabelOne.BackColor = System.Drawing.Color.White
        Me.SideLabelOne.Cursor = System.Windows.Forms.Cursors.Default
        Me.SideLabelOne.Font = New System.Drawing.Font("Thoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SideLabelOne.ForeColor = System.Drawing.Color.Black
        Me.SideLabelOne.Location = New System.Drawing.Point(40, 40)
        Me.SideLabelOne.Name = "SideLabelOne"
        Me.SideLabelOne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SideLabelOne.Size = New System.Drawing.Size(49, 25)
        Me.SideLabelOne.TabIndex = 14
        Me.SideLabelOne.Text = "Database:"
        '
        'LowerGroup
        '
        Me.LowerGroup.BackColor = System.Drawing.Color.White
        Me.LowerGroup.Controls.Add(Me.LowerFieldTwo)
        Me.LowerGroup.Controls.Add(Me.LowerFieldOne)
        Me.LowerGroup.Controls.Add(Me.LowerLabelTwo)
        Me.LowerGroup.Controls.Add(Me.LowerLabelOne)
        Me.LowerGroup.Font = New System.Drawing.Font("Thoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LowerGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LowerGroup.Location = New System.Drawing.Point(40, 175)
        Me.LowerGroup.Name = "LowerGroup"
        Me.LowerGroup.Padding = New System.Windows.Forms.Padding(0)
        Me.LowerGroup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LowerGroup.Size = New System.Drawing.Size(481, 121)
        Me.LowerGroup.TabIndex = 4
        Me.LowerGroup.TabStop = False
        Me.LowerGroup.Text = "Lokasi Application"
        '
        'LowerFieldTwo
        '
        Me.LowerFieldTwo.AcceptsReturn = True
        Me.LowerFieldTwo.BackColor = System.Drawing.Color.White
        Me.LowerFieldTwo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LowerFieldTwo.Enabled = False
        Me.LowerFieldTwo.Font = New System.Drawing.Font("Thoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LowerFieldTwo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LowerFieldTwo.Location = New System.Drawing.Point(130, 56)
        Me.LowerFieldTwo.MaxLength = 0
        Me.LowerFieldTwo.Name = "LowerFieldTwo"
        Me.LowerFieldTwo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LowerFieldTwo.Size = New System.Drawing.Size(281, 23)
        Me.LowerFieldTwo.TabIndex = 13
        '
        'LowerFieldOne
        '
        Me.LowerFieldOne.AcceptsReturn = True
        Me.LowerFieldOne.BackColor = System.Drawing.Color.White
        Me.LowerFieldOne.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LowerFieldOne.Enabled = False
        Me.LowerFieldOne.Font = New System.Drawing.Font("Thoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LowerFieldOne.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LowerFieldOne.Location = New System.Drawing.Point(130, 24)
        Me.LowerFieldOne.MaxLength = 0
        Me.LowerFieldOne.Name = "LowerFieldOne"
        Me.LowerFieldOne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LowerFieldOne.Size = New System.Drawing.Size(281, 23)
        Me.LowerFieldOne.TabIndex = 12
        '
        'LowerLabelTwo
        '
        Me.LowerLabelTwo.BackColor = System.Drawing.Color.White
        Me.LowerLabelTwo.Cursor = System.Windows.Forms.Cursors.Default
        Me.LowerLabelTwo.Font = New System.Drawing.Font("Thoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LowerLabelTwo.ForeColor = System.Drawing.Color.Black
        Me.LowerLabelTwo.Location = New System.Drawing.Point(40, 56)
        Me.LowerLabelTwo.Name = "LowerLabelTwo"
        Me.LowerLabelTwo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LowerLabelTwo.Size = New System.Drawing.Size(41, 17)
        Me.LowerLabelTwo.TabIndex = 21
        Me.LowerLabelTwo.Text = "LowerLabelTwo"
        '
        'LowerLabelOne
        '
        Me.LowerLabelOne.BackColor = System.Drawing.Color.White
        Me.LowerLabelOne.Cursor = System.Windows.Forms.Cursors.Default
        Me.LowerLabelOne.Font = New System.Drawing.Font("Thoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LowerLabelOne.ForeColor = System.Drawing.Color.Black
        Me.LowerLabelOne.Location = New System.Drawing.Point(40, 24)
        Me.LowerLabelOne.Name = "LowerLabelOne"
        Me.LowerLabelOne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LowerLabelOne.Size = New System.Drawing.Size(49, 17)
        Me.LowerLabelOne.TabIndex = 20
        Me.LowerLabelOne.Text = "Lokasi DB"
        '
        'TopGroup
        '
        Me.TopGroup.BackColor = System.Drawing.Color.White
        Me.TopGroup.Controls.Add(Me.TopFieldTwo)
        Me.TopGroup.Controls.Add(Me.TopFieldOne)
        Me.TopGroup.Controls.Add(Me.TopLabelTwo)
        Me.TopGroup.Controls.Add(Me.TopLabelOne)
        Me.TopGroup.Font = New System.Drawing.Font("Thoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TopGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TopGroup.Location = New System.Drawing.Point(40, 40)
        Me.TopGroup.Name = "TopGroup"
        Me.TopGroup.Padding = New System.Windows.Forms.Padding(0)
        Me.TopGroup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TopGroup.Size = New System.Drawing.Size(481, 129)
        Me.TopGroup.TabIndex = 3
        Me.TopGroup.TabStop = False
        Me.TopGroup.Text = "TopGroup"
        '
        'TopFieldTwo
        '
        Me.TopFieldTwo.AcceptsReturn = True
        Me.TopFieldTwo.BackColor = System.Drawing.Color.White
        Me.TopFieldTwo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TopFieldTwo.Enabled = False
        Me.TopFieldTwo.Font = New System.Drawing.Font("Thoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TopFieldTwo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TopFieldTwo.Location = New System.Drawing.Point(130, 64)
        Me.TopFieldTwo.MaxLength = 0
        Me.TopFieldTwo.Name = "TopFieldTwo"
        Me.TopFieldTwo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TopFieldTwo.Size = New System.Drawing.Size(281, 23)
        Me.TopFieldTwo.TabIndex = 11
        '
        'TopFieldOne
        '
        Me.TopFieldOne.AcceptsReturn = True
        Me.TopFieldOne.BackColor = System.Drawing.Color.White
        Me.TopFieldOne.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TopFieldOne.Enabled = False
        Me.TopFieldOne.Font = New System.Drawing.Font("Thoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TopFieldOne.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TopFieldOne.Location = New System.Drawing.Point(130, 32)
        Me.TopFieldOne.MaxLength = 0
        Me.TopFieldOne.Name = "TopFieldOne"
        Me.TopFieldOne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TopFieldOne.Size = New System.Drawing.Size(281, 23)
        Me.TopFieldOne.TabIndex = 10
        '
        'TopLabelTwo
        '
        Me.TopLabelTwo.BackColor = System.Drawing.Color.White
        Me.TopLabelTwo.Cursor = System.Windows.Forms.Cursors.Default
        Me.TopLabelTwo.Font = New System.Drawing.Font("Thoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TopLabelTwo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TopLabelTwo.Location = New System.Drawing.Point(24, 72)
        Me.TopLabelTwo.Name = "TopLabelTwo"
        Me.TopLabelTwo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TopLabelTwo.Size = New System.Drawing.Size(49, 17)
        Me.TopLabelTwo.TabIndex = 19
        Me.TopLabelTwo.Text = "TopLabelTwo"
        '
        'TopLabelOne
        '
        Me.TopLabelOne.BackColor = System.Drawing.Color.White
        Me.TopLabelOne.Cursor = System.Windows.Forms.Cursors.Default
        Me.TopLabelOne.Font = New System.Drawing.Font("Thoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TopLabelOne.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TopLabelOne.Location = New System.Drawing.Point(24, 40)
        Me.TopLabelOne.Name = "TopLabelOne"
        Me.TopLabelOne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TopLabelOne.Size = New System.Drawing.Size(49, 17)
        Me.TopLabelOne.TabIndex = 18
        Me.TopLabelOne.Text = "TopLabelOne"
        '
        'FooterPanel
        '
        Me.FooterPanel.BackColor = System.Drawing.Color.White
        Me.FooterPanel.Controls.Add(Me.CloseButton)
        Me.FooterPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FooterPanel.Location = New System.Drawing.Point(0, 351)
        Me.FooterPanel.Name = "FooterPanel"
        Me.FooterPanel.Size = New System.Drawing.Size(1006, 60)
        Me.FooterPanel.TabIndex = 7
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.White
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.CloseButton.FlatAppearance.BorderSize = 0
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Font = New System.Drawing.Font("Thoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.CloseButton.Image = Resources2.GetBitmap39()
        Me.CloseButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CloseButton.Location = New System.Drawing.Point(10, 10)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CloseButton.Size = New System.Drawing.Size(150, 40)
        Me.CloseButton.TabIndex = 14
        Me.CloseButton.Text = "Simpan"
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'DetailsForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1006, 411)
        Me.Controls.Add(Me.FooterPanel)
        Me.Controls.Add(Me.SideGroup)
        Me.Controls.Add(Me.LowerGroup)
        Me.Controls.Add(Me.TopGroup)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Thoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(2, 28)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DetailsForm2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setting Database"
        Me.SideGroup.ResumeLayout(False)
        Me.SideGroup.PerformLayout()
        Me.LowerGroup.ResumeLayout(False)
        Me.LowerGroup.PerformLayout()
        Me.TopGroup.ResumeLayout(False)
        Me.TopGroup.PerformLayout()
        Me.FooterPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
