Partial Friend NotInheritable Class CheckBoxValidationForm
    Inherits System.Windows.Forms.Form

#Region "Tabpage_quet_mang"
    ''' <summary>
    ''' Each branch pairs the stored flag with the checkbox's Checked value, so at most one message
    ''' appears. VB's And evaluates both operands, so My.Forms.MainForm and the checkbox are read
    ''' again in every condition tested.
    ''' </summary>
    Private Sub ValidateFirstCheckBoxes(ByVal sender As Object, ByVal e As System.EventArgs) Handles _checkBox28.Click
        ' With AutoCheck on, a CheckBox toggles Checked before it raises Click, so this tests the
        ' state the user has just chosen, not the previous one.
        If My.Forms.MainForm.IsOntRunning = True And _checkBox28.Checked = False Then
            MsgBox(StringTable.GetString(-1176795234), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOntRunning = True And _checkBox28.Checked = True Then
            MsgBox(StringTable.GetString(-1176795313), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOntRunning = False And _checkBox28.Checked = True Then
            MsgBox(StringTable.GetString(-1176795339), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOntRunning = False And _checkBox28.Checked = False Then
            MsgBox(StringTable.GetString(-1176796988), MsgBoxStyle.Information)
        End If
    End Sub
    ''' <summary>
    ''' The box's Checked state is never read here, so checking and unchecking behave alike and only
    ''' IsAlarmRunning picks the message.
    ''' </summary>
    Private Sub ValidateAlarmCheckBox(ByVal sender As Object, ByVal e As System.EventArgs) Handles _checkBox29.Click
        If My.Forms.MainForm.IsAlarmRunning = True Then
            MessageBox.Show(StringTable.GetString(-1176797036))
        ElseIf My.Forms.MainForm.IsAlarmRunning = False Then
            MsgBox(StringTable.GetString(-1176797058), MsgBoxStyle.Information)
            ' Runs only after the modal MsgBox is closed. Once it sets IsAlarmRunning to True, the
            ' next click takes the first branch unless that flag is set back to False.
            My.Forms.MainForm.StartAlarms()
        End If
    End Sub
    ''' <summary>
    ''' This mirrors ValidateFirstCheckBoxes, using IsOltRunning and the second checkbox.
    ''' </summary>
    Private Sub ValidateSecondCheckBoxes(ByVal sender As Object, ByVal e As System.EventArgs) Handles _checkBox30.Click
        If My.Forms.MainForm.IsOltRunning = True And _checkBox30.Checked = False Then
            MsgBox(StringTable.GetString(-1176797146), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOltRunning = True And _checkBox30.Checked = True Then
            MsgBox(StringTable.GetString(-1176797174), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOltRunning = False And _checkBox30.Checked = True Then
            MsgBox(StringTable.GetString(-1176796685), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOltRunning = False And _checkBox30.Checked = False Then
            MsgBox(StringTable.GetString(-1176796739), MsgBoxStyle.Information)
        End If
    End Sub


#End Region


End Class
