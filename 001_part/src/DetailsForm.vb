' Routes the user from this details screen to one of three other forms, using the project's
' My.Forms default instances. Each route copies any needed values into the target form, shows that
' form, then closes this one. Manual entry carries nine fields to MainForm, import carries three
' to ConnectionForm, and continue opens DesktopToolForm with nothing copied. Cancel only closes.
Partial Class DetailsForm

    Dim ROP As Short

    Private Sub DetailsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FooterPanel.Select()
    End Sub

    Private Sub OpenMainForm()
        ' Values are written into MainForm's default instance before Show, so they are already
        ' present when it appears; the target box names are used as they stand.
        My.Forms.MainForm.TextBox59.Text = Me.FirstNameBox.Text
        My.Forms.MainForm.TextBox60.Text = Me.LastNameBox.Text
        My.Forms.MainForm.TextBox61.Text = Me.HiddenRefBox.Text
        My.Forms.MainForm.TextBox9.Text = Me.HiddenAmountBox.Text
        My.Forms.MainForm.TextBox11.Text = Me.PostcodeBox.Text
        My.Forms.MainForm.TextBox14.Text = Me.PhoneBox.Text
        My.Forms.MainForm.TextBox16.Text = Me.EmailBox.Text
        My.Forms.MainForm.TextBox18.Text = Me.CompanyBox.Text
        My.Forms.MainForm.TextBox20.Text = Me.AddressBox.Text


        My.Forms.MainForm.Show()
        Me.Close()
    End Sub

    Private Sub OpenConnectionForm()
        ' Only the hidden reference, the hidden amount and the postcode are passed on; the name,
        ' contact and address boxes are not carried to ConnectionForm.
        My.Forms.ConnectionForm.RefBox.Text = Me.HiddenRefBox.Text
        My.Forms.ConnectionForm.AmountBox.Text = Me.HiddenAmountBox.Text
        My.Forms.ConnectionForm.PostcodeBox.Text = Me.PostcodeBox.Text
        My.Forms.ConnectionForm.Show()
        Me.Close()
    End Sub

    Private Sub OpenListForm()
        ' Unlike the other two routes, nothing from this form is handed to DesktopToolForm.
        My.Forms.DesktopToolForm.Show()
        Me.Close()
    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Close()
    End Sub

    Private Sub ManualEntryButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManualEntryButton.Click
        Call OpenMainForm()
    End Sub

    Private Sub ImportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportButton.Click
        Call OpenConnectionForm()
    End Sub

    Private Sub ContinueButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContinueButton.Click
        Call OpenListForm()
    End Sub

    Private Sub TitleLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TitleLabel.Click

    End Sub
End Class
