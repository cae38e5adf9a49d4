' Fills in an about dialog when it loads: six labels are stacked in one column as alternating
' pairs, a gray 11-point caption above a 10-point value, and a button closes the dialog.
Option Strict On
Option Explicit On

Public NotInheritable Class AboutDialog
    Private Sub AboutDialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every label shares x = 80, and only this header gets a fixed y of 50; each label below
        ' takes its y from the one above.
        Me.HeaderLabel.Location = New Point(80, 50)
        Me.HeaderLabel.AutoSize = True
        Me.HeaderLabel.Font = New Font("Segoe UI", 11.0!, FontStyle.Regular)
        Me.HeaderLabel.TextAlign = ContentAlignment.MiddleLeft
        Me.HeaderLabel.ForeColor = Color.Gray
        Me.HeaderLabel.Text = "Secondary DNS"
        ' Each label's Font and Text are assigned before its Bottom is read for the next one, so
        ' the 20-pixel gap starts below its auto-sized height; for example, a header 20 pixels
        ' high ends at 70, which puts this label at y = 90.
        Me.SubheaderLabel.Location = New Point(80, Me.HeaderLabel.Bottom + 20)
        Me.SubheaderLabel.AutoSize = True
        Me.SubheaderLabel.Font = New Font("Segoe UI", 10.0!, FontStyle.Regular)
        Me.SubheaderLabel.TextAlign = ContentAlignment.MiddleLeft
        Me.SubheaderLabel.Text = "gmail.com"
        Me.Item1Label.Location = New Point(80, Me.SubheaderLabel.Bottom + 20)
        Me.Item1Label.AutoSize = True
        Me.Item1Label.Font = New Font("Segoe UI", 11.0!, FontStyle.Regular)
        Me.Item1Label.TextAlign = ContentAlignment.MiddleLeft
        Me.Item1Label.ForeColor = Color.Gray
        Me.Item1Label.Text = "DNS Principal"
        Me.Item2Label.Location = New Point(80, Me.Item1Label.Bottom + 20)
        Me.Item2Label.AutoSize = True
        Me.Item2Label.Font = New Font("Segoe UI", 10.0!, FontStyle.Regular)
        Me.Item2Label.TextAlign = ContentAlignment.MiddleLeft
        Me.Item2Label.Text = "gmail.com"
        Me.Item3Label.Location = New Point(80, Me.Item2Label.Bottom + 20)
        Me.Item3Label.AutoSize = True
        Me.Item3Label.Font = New Font("Segoe UI", 11.0!, FontStyle.Regular)
        Me.Item3Label.TextAlign = ContentAlignment.MiddleLeft
        Me.Item3Label.ForeColor = Color.Gray
        Me.Item3Label.Text = "Secondary DNS"
        Me.Item4Label.Location = New Point(80, Me.Item3Label.Bottom + 20)
        Me.Item4Label.AutoSize = True
        Me.Item4Label.Font = New Font("Segoe UI", 10.0!, FontStyle.Regular)
        Me.Item4Label.TextAlign = ContentAlignment.MiddleLeft
        Me.Item4Label.Text = "gmail.com"
    End Sub

    Private Sub InfoGroup_Enter(sender As Object, e As EventArgs) Handles InfoGroup.Enter

    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        ' This handler sets no DialogResult; it only closes the form.
        Me.Close()
    End Sub
End Class
