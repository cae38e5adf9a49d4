Partial Friend NotInheritable Class DatabaseQueryForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each Copy handler overwrites its text box with its paired combo box's current text.
    ''' </summary>
    Private Sub CopyPrimaryText(sender As Object, e As EventArgs)
        GetTextBox3().Text = GetComboBox5().Text
    End Sub

    Private Sub CopySecondaryText(sender As Object, e As EventArgs)
        GetTextBox4().Text = GetComboBox3().Text
    End Sub

    Private Sub CopyThirdText(sender As Object, e As EventArgs)
        GetTextBox1().Text = GetComboBox4().Text
    End Sub

    Private Sub CopyFourthText(sender As Object, e As EventArgs)
        GetTextBox2().Text = GetComboBox2().Text
    End Sub

    Private Sub CopyPrimaryTextRepeat(sender As Object, e As EventArgs)
        GetTextBox3().Text = GetComboBox5().Text
    End Sub

    Private Sub CopySecondaryTextRepeat(sender As Object, e As EventArgs)
        GetTextBox4().Text = GetComboBox3().Text
    End Sub

    Private Sub CopyFifthText(sender As Object, e As EventArgs)
        GetTextBox5().Text = GetComboBox6().Text
    End Sub

    Private Sub ShowLastError()
        ' Reads the global Err object, so it reports useful values only when called after a
        ' runtime error and before Err is cleared.
        MsgBox(StringTable.GetString(-1176795645) & CStr(Err.Number) & StringTable.GetString(-1176795632) & Err.Description & StringTable.GetString(-1176795158) & Err.Source, MsgBoxStyle.Critical)
    End Sub

    Private Sub OnRefreshClicked(sender As Object, e As EventArgs)

        RefreshData()

    End Sub

    ''' <summary>
    ''' Order matters: BeforeDisconnect runs while the connection is still open and AfterDisconnect
    ''' after it closes. If Close raises, the remaining steps, including Me.Close, are skipped.
    ''' </summary>
    Private Sub OnLogoutClicked(sender As Object, e As EventArgs)
        BeforeDisconnect()
        _connection.Close()
        AfterDisconnect()
        GetButton3().Visible = False
        GetCheckBox2().Checked = False
        ' The main window's button text follows transaksiTerbuka as read at logout time.
        If My.Forms.MainForm.transaksiTerbuka = True Then
            My.Forms.MainForm.GetTransactionButton().Text = StringTable.GetString(-1176795170)
        Else
            My.Forms.MainForm.GetTransactionButton().Text = StringTable.GetString(-1176795205)
        End If
        Me.Close()
    End Sub

    Private Sub OnCloseClicked(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub OnPlaceholderClicked(sender As Object, e As EventArgs)

    End Sub

    Private Sub ValidateFirstCheckState(sender As Object, e As EventArgs)
        Dim selected As CheckState = GetCheckBox1().CheckState
        ' Each pairing of layanan with the box's Checked state has its own message.
        If My.Forms.MainForm.IsOntRunning = True And GetCheckBox1().Checked = False Then
            MsgBox(StringTable.GetString(-1176795234), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOntRunning = True And GetCheckBox1().Checked = True Then
            MsgBox(StringTable.GetString(-1176795313), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOntRunning = False And GetCheckBox1().Checked = True Then
            MsgBox(StringTable.GetString(-1176795339), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOntRunning = False And GetCheckBox1().Checked = False Then
            MsgBox(StringTable.GetString(-1176796988), MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub CheckPendingUpdates(sender As Object, e As EventArgs)
        ' MsgBox is modal, so tambahalur runs only after the message is dismissed, and only when
        ' alur is False.
        If My.Forms.MainForm.IsAlarmRunning = True Then
            MessageBox.Show(StringTable.GetString(-1176797036))
        ElseIf My.Forms.MainForm.IsAlarmRunning = False Then
            MsgBox(StringTable.GetString(-1176797058), MsgBoxStyle.Information)
            My.Forms.MainForm.StartAlarms()
        End If
    End Sub

    Private Sub ValidateSecondCheckState(sender As Object, e As EventArgs)
        Dim selected As CheckState = GetCheckBox2().CheckState
        If My.Forms.MainForm.IsOltRunning = True And GetCheckBox2().Checked = False Then
            MsgBox(StringTable.GetString(-1176797146), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOltRunning = True And GetCheckBox2().Checked = True Then
            MsgBox(StringTable.GetString(-1176797174), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOltRunning = False And GetCheckBox2().ThreeState = True Then
            MsgBox(StringTable.GetString(-1176796685), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOltRunning = False And GetCheckBox2().Checked = False Then
            MsgBox(StringTable.GetString(-1176796739), MsgBoxStyle.Information)
        End If
    End Sub
End Class
