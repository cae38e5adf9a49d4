Partial Friend NotInheritable Class OptionsForm7
    Inherits System.Windows.Forms.Form

    Friend WithEvents OntCheckBox As System.Windows.Forms.CheckBox
    ''' <summary>The check box whose click runs AlarmCheckBox_Click.</summary>
    Friend WithEvents AlarmCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OltCheckBox As System.Windows.Forms.CheckBox

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.OntCheckBox = New System.Windows.Forms.CheckBox
        Me.AlarmCheckBox = New System.Windows.Forms.CheckBox
        Me.OltCheckBox = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'OntCheckBox
        '
        Me.OntCheckBox.Location = New System.Drawing.Point(16, 16)
        Me.OntCheckBox.Name = "OntCheckBox"
        Me.OntCheckBox.Size = New System.Drawing.Size(120, 20)
        Me.OntCheckBox.TabIndex = 0
        Me.OntCheckBox.Text = "OntCheckBox"
        '
        'AlarmCheckBox
        '
        Me.AlarmCheckBox.Location = New System.Drawing.Point(16, 44)
        Me.AlarmCheckBox.Name = "AlarmCheckBox"
        Me.AlarmCheckBox.Size = New System.Drawing.Size(120, 20)
        Me.AlarmCheckBox.TabIndex = 1
        Me.AlarmCheckBox.Text = "AlarmCheckBox"
        '
        'OltCheckBox
        '
        Me.OltCheckBox.Location = New System.Drawing.Point(16, 72)
        Me.OltCheckBox.Name = "OltCheckBox"
        Me.OltCheckBox.Size = New System.Drawing.Size(120, 20)
        Me.OltCheckBox.TabIndex = 2
        Me.OltCheckBox.Text = "OltCheckBox"
        '
        'OptionsForm7
        '
        Me.ClientSize = New System.Drawing.Size(240, 110)
        Me.Controls.Add(Me.OntCheckBox)
        Me.Controls.Add(Me.AlarmCheckBox)
        Me.Controls.Add(Me.OltCheckBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "OptionsForm7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OptionsForm7"
        Me.ResumeLayout(False)
    End Sub
End Class
