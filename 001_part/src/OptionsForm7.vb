' Handles clicks on three option check boxes by comparing each box with a running flag read from
' My.Forms.MainForm and showing a message looked up by a StringTable key. Each handler tests its
' cases in order and returns on the first match, so a click shows at most one message. Only the
' alarm handler does more than show a message: it calls MainForm.StartAlarms when alarms are not
' running. The form keeps no state of its own and reads every flag at click time.
Partial Friend NotInheritable Class OptionsForm7
    Inherits System.Windows.Forms.Form

    Private Sub OntCheckBox_Click(sender As Object, e As EventArgs) Handles OntCheckBox.Click
        ' The four cases cover every pairing of the running flag with Checked, so exactly one of
        ' them matches.
        Dim runningUnchecked As Boolean = My.Forms.MainForm.IsOntRunning And (Not OntCheckBox.Checked)
        If runningUnchecked Then
            MsgBox(StringTable.GetString(-1176795234), MsgBoxStyle.Information)
            Return
        End If

        Dim runningChecked As Boolean = My.Forms.MainForm.IsOntRunning And OntCheckBox.Checked
        If runningChecked Then
            MsgBox(StringTable.GetString(-1176795313), MsgBoxStyle.Information)
            Return
        End If

        Dim stoppedChecked As Boolean = Not My.Forms.MainForm.IsOntRunning And OntCheckBox.Checked
        If stoppedChecked Then
            MsgBox(StringTable.GetString(-1176795339), MsgBoxStyle.Information)
            Return
        End If

        Dim stoppedUnchecked As Boolean = Not My.Forms.MainForm.IsOntRunning And (Not OntCheckBox.Checked)
        If stoppedUnchecked Then
            MsgBox(StringTable.GetString(-1176796988), MsgBoxStyle.Information)
            Return
        End If
    End Sub

    Private Sub AlarmCheckBox_Click(sender As Object, e As EventArgs) Handles AlarmCheckBox.Click
        ' If alarms are already running, the handler only shows a message and changes nothing.
        Dim running As Boolean = My.Forms.MainForm.IsAlarmRunning
        If running Then
            MessageBox.Show(StringTable.GetString(-1176797036))
            Return
        End If

        Dim stopped As Boolean = Not My.Forms.MainForm.IsAlarmRunning
        If stopped Then
            MsgBox(StringTable.GetString(-1176797058), MsgBoxStyle.Information)
            ' MsgBox is modal, so the alarms start only after the user dismisses the message.
            My.Forms.MainForm.StartAlarms()
            Return
        End If
    End Sub

    Private Sub OltCheckBox_Click(sender As Object, e As EventArgs) Handles OltCheckBox.Click
        Dim runningUnchecked As Boolean = My.Forms.MainForm.IsOltRunning And (Not OltCheckBox.Checked)
        If runningUnchecked Then
            MsgBox(StringTable.GetString(-1176797146), MsgBoxStyle.Information)
            Return
        End If

        Dim runningChecked As Boolean = My.Forms.MainForm.IsOltRunning And OltCheckBox.Checked
        If runningChecked Then
            MsgBox(StringTable.GetString(-1176797174), MsgBoxStyle.Information)
            Return
        End If

        ' This case tests ThreeState rather than Checked. When the flag is false and ThreeState is
        ' on, it matches before the unchecked case below.
        Dim stoppedThreeState As Boolean = Not My.Forms.MainForm.IsOltRunning And OltCheckBox.ThreeState
        If stoppedThreeState Then
            MsgBox(StringTable.GetString(-1176796685), MsgBoxStyle.Information)
            Return
        End If

        Dim stoppedUnchecked As Boolean = Not My.Forms.MainForm.IsOltRunning And (Not OltCheckBox.Checked)
        If stoppedUnchecked Then
            MsgBox(StringTable.GetString(-1176796739), MsgBoxStyle.Information)
            Return
        End If
    End Sub
End Class
