' Closes this form whenever its CloseButton control raises a Click event.
Imports System.Windows.Forms

Partial Friend NotInheritable Class AboutForm
	Inherits System.Windows.Forms.Form


	Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
		Me.Close()
	End Sub
End Class
