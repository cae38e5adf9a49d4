''' <summary>
''' A Windows Forms window that closes itself when CloseButton is clicked.
''' </summary>
Friend NotInheritable Class DetailsForm2
    Inherits System.Windows.Forms.Form

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
