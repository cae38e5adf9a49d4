''' <summary>
''' Passes the contents of three text boxes to the default ServiceForm instance when any of three
''' option buttons is clicked. Each button's handler copies MainValueBox, FirstValueBox and
''' SecondValueBox into txtPays, txtVille and txtRue, shows ServiceForm, then closes this form;
''' CloseButton closes without copying.
''' </summary>
Friend NotInheritable Class ServiceChooserForm
    Inherits System.Windows.Forms.Form
    Dim i As Short

    Private Sub Button4_Click(sender As Object, e As EventArgs)
        Close()
    End Sub

    Private Sub ServiceChooserForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Gives initial focus to BottomPanel instead of the first control in tab order.
        BottomPanel.Select()
    End Sub

    Private Sub CloseForm()
        Close()
    End Sub

    Private Sub cmdOKPays()
        ' Values are set before Show so ServiceForm opens already filled; My.Forms creates its
        ' default instance on first access.
        My.Forms.ServiceForm.txtPays.Text = MainValueBox.Text
        My.Forms.ServiceForm.txtVille.Text = FirstValueBox.Text
        My.Forms.ServiceForm.txtRue.Text = SecondValueBox.Text
        My.Forms.ServiceForm.Show()

        Close()
    End Sub

    Private Sub cmdOKRue()


        ' Identical to cmdOKPays, so which option is clicked does not change the values passed.
        My.Forms.ServiceForm.txtPays.Text = MainValueBox.Text
        My.Forms.ServiceForm.txtVille.Text = FirstValueBox.Text
        My.Forms.ServiceForm.txtRue.Text = SecondValueBox.Text
        My.Forms.ServiceForm.Show()

        Close()
    End Sub
    Private Sub cmdOKVille()

        My.Forms.ServiceForm.txtPays.Text = MainValueBox.Text
        My.Forms.ServiceForm.txtVille.Text = FirstValueBox.Text
        My.Forms.ServiceForm.txtRue.Text = SecondValueBox.Text
        My.Forms.ServiceForm.Show()

        Close()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs)
        Close()
    End Sub

    Private Sub OptionTwoButton_Click(sender As Object, e As EventArgs) Handles OptionTwoButton.Click
        cmdOKPays()
    End Sub

    Private Sub OptionThreeButton_Click(sender As Object, e As EventArgs) Handles OptionThreeButton.Click
        cmdOKRue()
    End Sub

    Private Sub OptionOneButton_Click(sender As Object, e As EventArgs) Handles OptionOneButton.Click
        cmdOKVille()
    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        Close()
    End Sub
End Class
