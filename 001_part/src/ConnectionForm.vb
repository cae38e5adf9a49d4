''' <summary>
''' The connection form that DetailsForm's Import hands the ref, the amount and the postcode to.
''' </summary>
Friend NotInheritable Class ConnectionForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are Friend WithEvents fields, so code in the same assembly can read and set these
    ''' boxes, and Handles clauses can attach to their events.
    ''' </summary>
    Friend WithEvents RefBox As System.Windows.Forms.TextBox
    Friend WithEvents AmountBox As System.Windows.Forms.TextBox
    Friend WithEvents PostcodeBox As System.Windows.Forms.TextBox

    Public Sub New()
        Me.RefBox = New System.Windows.Forms.TextBox()
        Me.AmountBox = New System.Windows.Forms.TextBox()
        Me.PostcodeBox = New System.Windows.Forms.TextBox()
        ' The boxes sit in one column at x 12, 26 pixels apart (y 12, 38, 64), inside the 200 by
        ' 100 client area set below.
        Me.RefBox.Location = New System.Drawing.Point(12, 12)
        Me.AmountBox.Location = New System.Drawing.Point(12, 38)
        Me.PostcodeBox.Location = New System.Drawing.Point(12, 64)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.RefBox, Me.AmountBox, Me.PostcodeBox})
        Me.ClientSize = New System.Drawing.Size(200, 100)
        Me.Name = "ConnectionForm"
    End Sub
End Class
