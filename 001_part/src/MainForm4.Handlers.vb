' Event handlers for a notification settings form that react to clicks on the e-mail, SMS and
' pop-up options and on a browse button. Each option handler reads a running-state flag from the
' application's MainForm instance and, for e-mail and pop-up, the box's own Checked state, then
' shows a matching message. The SMS handler may also start the alarms on MainForm. The browse
' handler shares _connectionString with the rest of the class and writes a shortened path into
' _databaseBox.
Partial Friend NotInheritable Class MainForm4
    Inherits System.Windows.Forms.Form

    Public BrowseDialog As OpenFileDialog

    ' Rajoutez cette variable au niveau de la classe:

    Private Sub OnMailCheckClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _mailCheck.Click
        ' Running flag and Checked state give four combinations, and each one gets its own message
        ' branch.
        If (My.Forms.MainForm.IsOntRunning = True And _mailCheck.Checked = False) Then
            MsgBox(My.Resources.NotifierEa & " E-mails", MsgBoxStyle.Information)
        ElseIf (My.Forms.MainForm.IsOntRunning = True And _mailCheck.Checked = True) Then
            MsgBox("Nous allons vous notifier par e-mailsxqds", MsgBoxStyle.Information)
        ElseIf (My.Forms.MainForm.IsOntRunning = False And _mailCheck.Checked = True) Then
            MsgBox("Vous devez configurer le serveur SMTP", MsgBoxStyle.Information)
        ElseIf (My.Forms.MainForm.IsOntRunning = False And _mailCheck.Checked = False) Then
            MsgBox("Vous ne pouvez plus recevoir de notifcations par e-mails", MsgBoxStyle.Information)
        End If

    End Sub

    Private Sub OnSmsCheckClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _smsCheck.Click
        ' Only IsAlarmRunning decides the branch here; the box's Checked state is not read.
        If (My.Forms.MainForm.IsAlarmRunning = True) Then
            MessageBox.Show(My.Resources.NotifierEa & " par téléphone!")
        ElseIf (My.Forms.MainForm.IsAlarmRunning = False) Then
            MsgBox("Vous devez inserer une carte téléphonique", MsgBoxStyle.Information)
            ' This is called only when the alarms were not running, after the user dismisses the
            ' message.
            My.Forms.MainForm.StartAlarms()
        End If

    End Sub

    Private Sub OnPopupCheckClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _popupCheck.Click
        ' This uses the same four-way split as the e-mail handler, but on IsOltRunning.
        If (My.Forms.MainForm.IsOltRunning = True And _popupCheck.Checked = False) Then
            MsgBox(My.Resources.PopupNotif, MsgBoxStyle.Information)
        ElseIf (My.Forms.MainForm.IsOltRunning = True And _popupCheck.Checked = True) Then
            MsgBox("Vous allez recevoir des notifications PopUp", MsgBoxStyle.Information)
        ElseIf (My.Forms.MainForm.IsOltRunning = False And _popupCheck.Checked = True) Then
            MsgBox("Vous ne pouvez pas recevoir de notification PopUp", MsgBoxStyle.Information)
        ElseIf (My.Forms.MainForm.IsOltRunning = False And _popupCheck.Checked = False) Then
            MsgBox("Vous ne pouvez plus recevoir de notifcations PopUp", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Shows the chosen file's path with the application's default\bad folder prefix cut off, by
    ''' character count. Cancel keeps the path. Any exception, including a length too large for
    ''' Short, ends the handler with its message.
    ''' </summary>
    Private Sub OnBrowseClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _browseButton.Click
        Try
            MsgBox(My.Application.Info.DirectoryPath & "\default\bad")
            BrowseDialog.InitialDirectory = My.Application.Info.DirectoryPath & "\default\bad"
            BrowseDialog.FileName = "OID images"
            With BrowseDialog
                If .ShowDialog() <> DialogResult.OK Then Exit Sub
                ' An empty FileName leaves _connectionString at its earlier value, which is still
                ' trimmed and shown below.
                If Len(.FileName) > 0 Then
                    _connectionString = .FileName
                End If
                Dim chnRep As String
                Dim lngRep As Short
                Dim lngFic As Short
                Dim lngSlsh As Short
                Dim strFile As String
                chnRep = My.Application.Info.DirectoryPath & "\default\bad"
                lngRep = Len(chnRep)
                lngFic = Len(_connectionString)
                ' For example, a folder path of 18 characters and a chosen path of 24 characters
                ' give 6. Right then keeps the last 6 characters, including the leading backslash.
                lngSlsh = lngFic - lngRep
                strFile = Microsoft.VisualBasic.Right(_connectionString, lngSlsh)
                _databaseBox.Text = strFile

            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Closing the form is the whole job of the OK button.
    ''' </summary>
    Private Sub OnExitClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _okButton.Click
        Me.Close()
    End Sub
End Class
