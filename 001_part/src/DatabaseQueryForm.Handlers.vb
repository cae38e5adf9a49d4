' Mirrors the text of several combo boxes into matching text boxes, shows StringTable messages
' based on status flags on MainForm, and runs a connection-and-recordset cycle through refresh and
' logout. RefreshData opens the connection and the recordset and sets _isLoaded. Logout runs
' BeforeDisconnect, closes _connection, then runs AfterDisconnect, so the recordset is closed
' before its connection, and the loaded flag and status text are cleared afterwards. Handlers read
' and write MainForm through My.Forms, so they act on its default instance.
Partial Friend NotInheritable Class DatabaseQueryForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Combo boxes 5 and 3 are also handled on SelectedIndexChanged below, so picking an item
    ''' writes the same value into the same text box a second time.
    ''' </summary>
    Private Sub CopyPrimaryText(sender As Object, e As EventArgs) Handles Section7ComboBox5.TextChanged
        Section6TextBox3.Text = Section7ComboBox5.Text
    End Sub

    Private Sub CopySecondaryText(sender As Object, e As EventArgs) Handles Section7ComboBox3.TextChanged
        Section6TextBox4.Text = Section7ComboBox3.Text
    End Sub

    Private Sub CopyThirdText(sender As Object, e As EventArgs) Handles Section7ComboBox4.TextChanged
        Section6TextBox1.Text = Section7ComboBox4.Text
    End Sub

    Private Sub CopyFourthText(sender As Object, e As EventArgs) Handles Section7ComboBox2.TextChanged
        Section6TextBox2.Text = Section7ComboBox2.Text
    End Sub

    Private Sub CopyPrimaryTextRepeat(sender As Object, e As EventArgs) Handles Section7ComboBox5.SelectedIndexChanged
        Section6TextBox3.Text = Section7ComboBox5.Text
    End Sub

    Private Sub CopySecondaryTextRepeat(sender As Object, e As EventArgs) Handles Section7ComboBox3.SelectedIndexChanged
        Section6TextBox4.Text = Section7ComboBox3.Text
    End Sub

    ''' <summary>
    ''' Section11ComboBox is mirrored only on SelectedIndexChanged, so text typed without changing
    ''' the selection is not copied into Section6TextBox5.
    ''' </summary>
    Private Sub CopyFifthText(sender As Object, e As EventArgs) Handles Section11ComboBox.SelectedIndexChanged
        Section6TextBox5.Text = Section11ComboBox.Text
    End Sub

    Private Sub ShowLastError()
        ' Builds one critical message from the current Err object: its number, description and
        ' source, each preceded by a StringTable string. It reports whatever Err holds at the
        ' moment of the call.
        MsgBox(StringTable.GetString(-1176795645) & CStr(Err.Number) & StringTable.GetString(-1176795632) & Err.Description & StringTable.GetString(-1176795158) & Err.Source, MsgBoxStyle.Critical)
    End Sub

    Private Sub OnRefreshClicked(sender As Object, e As EventArgs) Handles SecondButton.Click

        RefreshData()

    End Sub

    Private Sub OnLogoutClicked(sender As Object, e As EventArgs) Handles ThirdButton.Click
        ' The recordset is closed and _isDirty cleared before the connection it was opened on is
        ' closed. Loaded state and status text are reset only after that.
        BeforeDisconnect()
        _connection.Close()
        AfterDisconnect()
        ThirdButton.Visible = False
        Section5Option3.Checked = False
        ' MainForm's transaksiTerbuka flag selects which of two StringTable strings becomes the
        ' transaction button's text after logout.
        If My.Forms.MainForm.transaksiTerbuka = True Then
            My.Forms.MainForm.GetTransactionButton().Text = StringTable.GetString(-1176795170)
        Else
            My.Forms.MainForm.GetTransactionButton().Text = StringTable.GetString(-1176795205)
        End If
        Me.Close()
    End Sub

    Private Sub OnCloseClicked(sender As Object, e As EventArgs) Handles FirstButton.Click
        Me.Close()
    End Sub

    Private Sub HandleEmptyClick(sender As Object, e As EventArgs) Handles FirstCheckBox.Click

    End Sub

    Private Sub ValidateFirstCheckState(sender As Object, e As EventArgs) Handles Section5Option1.Click
        ' Each pairing of IsOntRunning with the box's Checked state has its own message.
        If My.Forms.MainForm.IsOntRunning = True And Section5Option1.Checked = False Then
            MsgBox(StringTable.GetString(-1176795234), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOntRunning = True And Section5Option1.Checked = True Then
            MsgBox(StringTable.GetString(-1176795313), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOntRunning = False And Section5Option1.Checked = True Then
            MsgBox(StringTable.GetString(-1176795339), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOntRunning = False And Section5Option1.Checked = False Then
            MsgBox(StringTable.GetString(-1176796988), MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub StartAlarmsIfStopped(sender As Object, e As EventArgs) Handles Section5Option2.Click
        ' MsgBox is modal, so StartAlarms runs only after the message is dismissed, and only when
        ' IsAlarmRunning is False.
        If My.Forms.MainForm.IsAlarmRunning = True Then
            ' This branch only shows a message with MessageBox.Show. Nothing is started when
            ' alarms are already running.
            MessageBox.Show(StringTable.GetString(-1176797036))
        ElseIf My.Forms.MainForm.IsAlarmRunning = False Then
            MsgBox(StringTable.GetString(-1176797058), MsgBoxStyle.Information)
            My.Forms.MainForm.StartAlarms()
        End If
    End Sub

    Private Sub ValidateSecondCheckState(sender As Object, e As EventArgs) Handles Section5Option3.Click
        ' Follows the same four-case pattern as ValidateFirstCheckState, using IsOltRunning. When
        ' IsOltRunning is False, the box's ThreeState property is tested before its Checked state.
        ' So with ThreeState set, that message shows whether or not the box is checked.
        If My.Forms.MainForm.IsOltRunning = True And Section5Option3.Checked = False Then
            MsgBox(StringTable.GetString(-1176797146), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOltRunning = True And Section5Option3.Checked = True Then
            MsgBox(StringTable.GetString(-1176797174), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOltRunning = False And Section5Option3.ThreeState = True Then
            MsgBox(StringTable.GetString(-1176796685), MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOltRunning = False And Section5Option3.Checked = False Then
            MsgBox(StringTable.GetString(-1176796739), MsgBoxStyle.Information)
        End If
    End Sub
    ''' <summary>Opens the connection with its connection string (_connectionString) when it is closed, and the
    ''' recordset with the query (_queryText); the form then counts as loaded.</summary>
    Private Sub RefreshData()
        If _connectionString <> "" And _connection.State = 0 Then _connection.Open(_connectionString)
        If _queryText <> "" Then _recordset.Open(_queryText, _connection)
        ' _isLoaded becomes True even when an empty _connectionString or _queryText skipped the
        ' matching Open call.
        _isLoaded = True
    End Sub

    Private Sub BeforeDisconnect()
        ' _isDirty is reset without anything being written back through the recordset.
        _recordset.Close()
        _isDirty = False
    End Sub

    Private Sub AfterDisconnect()
        ' Clears the flag that RefreshData set, so the form no longer counts as loaded until the
        ' next refresh.
        _isLoaded = False
        _statusText = ""
    End Sub
End Class
