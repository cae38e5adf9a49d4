''' <summary>
''' The service form that ServiceChooserForm fills with a country, a city and a street.
''' </summary>
Friend NotInheritable Class ServiceForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtPays As System.Windows.Forms.TextBox
    Friend WithEvents txtVille As System.Windows.Forms.TextBox
    Friend WithEvents txtRue As System.Windows.Forms.TextBox

    Public Sub New()
        Me.txtPays = New System.Windows.Forms.TextBox()
        Me.txtVille = New System.Windows.Forms.TextBox()
        Me.txtRue = New System.Windows.Forms.TextBox()
        ' The boxes sit 26 pixels apart at y 12, 38 and 64, all at x 12, inside the 200 by 100
        ' client area set below. No Size is given, so each keeps the TextBox default.
        Me.txtPays.Location = New System.Drawing.Point(12, 12)
        Me.txtVille.Location = New System.Drawing.Point(12, 38)
        Me.txtRue.Location = New System.Drawing.Point(12, 64)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtPays, Me.txtVille, Me.txtRue})
        Me.ClientSize = New System.Drawing.Size(200, 100)
        Me.Name = "ServiceForm"
    End Sub
End Class
