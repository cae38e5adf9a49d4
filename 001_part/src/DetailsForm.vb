Partial Class DetailsForm

    Dim ROP As Short

    Private Sub DetailsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FooterPanel.Select()
    End Sub

    Private Sub OpenMainForm()
        ' Values are copied before Show so the main form already holds them when its Load runs on
        ' first display. Both hidden values travel along with the visible contact fields.
        AppHost.FormHost.frmMain.TextBox59.Text = Me.FirstNameBox.Text
        AppHost.FormHost.frmMain.TextBox60.Text = Me.LastNameBox.Text
        AppHost.FormHost.frmMain.TextBox61.Text = Me.HiddenRefBox.Text
        AppHost.FormHost.frmMain.TextBox9.Text = Me.HiddenAmountBox.Text
        AppHost.FormHost.frmMain.TextBox11.Text = Me.PostcodeBox.Text
        AppHost.FormHost.frmMain.TextBox14.Text = Me.PhoneBox.Text
        AppHost.FormHost.frmMain.TextBox16.Text = Me.EmailBox.Text
        AppHost.FormHost.frmMain.TextBox18.Text = Me.CompanyBox.Text
        AppHost.FormHost.frmMain.TextBox20.Text = Me.AddressBox.Text


        AppHost.FormHost.frmMain.Show()
        Me.Close()
    End Sub

    Private Sub OpenConnectionForm()
        ' Only the two hidden values and the postcode go to the connection form; no name or
        ' contact field is passed.
        AppHost.FormHost.frmKoneksi.RefBox.Text = Me.HiddenRefBox.Text
        AppHost.FormHost.frmKoneksi.AmountBox.Text = Me.HiddenAmountBox.Text
        AppHost.FormHost.frmKoneksi.PostcodeBox.Text = Me.PostcodeBox.Text
        AppHost.FormHost.frmKoneksi.Show()
        Me.Close()
    End Sub

    Private Sub OpenListForm()
        AppHost.FormHost.frmListKol.Show()
        Me.Close()
    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        ' Closes without copying any field to another form.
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
