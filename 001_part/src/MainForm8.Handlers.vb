' Handlers for MainForm8's buttons, checkboxes and combo boxes. None has a Handles clause, so each
' runs only for the events it is attached to with AddHandler. The three active check handlers read
' flags on the shared My.Forms.MainForm instance, and only the twenty-ninth box's handler changes
' one, through StartAlarms. ThirdButton_Click writes the main form's transaction button text and
' unchecks the thirtieth box, which can set off that box's own handler before the form closes.
Partial Friend NotInheritable Class MainForm8
    Inherits System.Windows.Forms.Form

    ' The handlers that the setters wire. FirstButton closes, ThirdButton resets and closes (this form holds no
    ' connection), the 28th to 30th boxes are the two check validators and the alarm box. The rest stay empty.

    Private Sub FirstButton_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub SecondButton_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub ThirdButton_Click(sender As Object, e As EventArgs)
        _thirdButton.Visible = False
        ' If ThirtiethCheckBox_CheckedChanged is attached to this box's CheckedChanged, this line
        ' raises it only when the box was checked, so a message about IsOltRunning appears before
        ' the button text is set. If the box was already unchecked, no event is raised.
        _thirtiethCheckBox.Checked = False
        ' The text is chosen from transaksiTerbuka as read now and written to the button returned
        ' by GetTransactionButton, so changing the flag later does not update the button.
        If My.Forms.MainForm.transaksiTerbuka = True Then
            My.Forms.MainForm.GetTransactionButton().Text = StringTable.GetString(-1176795170)
        Else
            My.Forms.MainForm.GetTransactionButton().Text = StringTable.GetString(-1176795205)
        End If
        ' Close comes last, so the main form's button text is already set when this form closes.
        Me.Close()
    End Sub

    Private Sub FourthButton_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' This handler and the empty ones that follow do nothing when raised, so attaching them has no
    ''' visible effect.
    ''' </summary>
    Private Sub FirstCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub SecondCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub ThirdCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub FourthCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub FifthCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub SixthCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub SeventhCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub EighthCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub NinthCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub TenthCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub EleventhCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub TwelfthCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub ThirteenthCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub FourteenthCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub FifteenthCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub SixteenthCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub SeventeenthCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub EighteenthCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub NineteenthCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub TwentiethCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub TwentyFirstCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub TwentySecondCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub TwentyThirdCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub TwentyFourthCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub TwentyFifthCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub TwentySixthCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub TwentySeventhCheckBox_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' As a CheckedChanged handler, it also runs when code sets Checked, not only on clicks, and
    ''' Checked already holds the new value. For example, IsOntRunning False with the box just
    ''' checked takes the third branch.
    ''' </summary>
    Private Sub TwentyEighthCheckBox_CheckedChanged(sender As Object, e As EventArgs)
        If My.Forms.MainForm.IsOntRunning = True And _twentyEighthCheckBox.Checked = False Then
            MsgBox(StringTable.GetString(-1176795234), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOntRunning = True And _twentyEighthCheckBox.Checked = True Then
            MsgBox(StringTable.GetString(-1176795313), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOntRunning = False And _twentyEighthCheckBox.Checked = True Then
            MsgBox(StringTable.GetString(-1176795339), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOntRunning = False And _twentyEighthCheckBox.Checked = False Then
            MsgBox(StringTable.GetString(-1176796988), MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Checked is never read, so unchecking the box can also start the alarms. StartAlarms runs
    ''' after the modal MsgBox closes and sets IsAlarmRunning to True.
    ''' </summary>
    Private Sub TwentyNinthCheckBox_CheckedChanged(sender As Object, e As EventArgs)
        If My.Forms.MainForm.IsAlarmRunning = True Then
            MessageBox.Show(StringTable.GetString(-1176797036))
        ElseIf My.Forms.MainForm.IsAlarmRunning = False Then
            MsgBox(StringTable.GetString(-1176797058), MsgBoxStyle.Information)
            My.Forms.MainForm.StartAlarms()
        End If
    End Sub

    ''' <summary>
    ''' Same pairing scheme as the twenty-eighth box, with IsOltRunning in place of IsOntRunning and
    ''' its own four messages.
    ''' </summary>
    Private Sub ThirtiethCheckBox_CheckedChanged(sender As Object, e As EventArgs)
        If My.Forms.MainForm.IsOltRunning = True And _thirtiethCheckBox.Checked = False Then
            MsgBox(StringTable.GetString(-1176797146), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOltRunning = True And _thirtiethCheckBox.Checked = True Then
            MsgBox(StringTable.GetString(-1176797174), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOltRunning = False And _thirtiethCheckBox.Checked = True Then
            MsgBox(StringTable.GetString(-1176796685), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOltRunning = False And _thirtiethCheckBox.Checked = False Then
            MsgBox(StringTable.GetString(-1176796739), MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' The combo box handlers are empty, so a selection change triggers nothing in this form.
    ''' </summary>
    Private Sub FirstComboBox_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub SecondComboBox_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub ThirdComboBox_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub FourthComboBox_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub FifthComboBox_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub
End Class
