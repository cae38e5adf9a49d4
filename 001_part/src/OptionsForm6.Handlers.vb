' Handles the form's events and one path helper. Loading the form runs RefreshData. The reset
' button runs BeforeDisconnect, closes _dbConnection, runs AfterDisconnect, hides itself, unchecks
' LayoutCheckBoxThree, retitles MainForm's transaction button by its transaksiTerbuka flag and
' closes the form, while the close button only closes it. The three layout check boxes answer
' clicks with messages chosen from MainForm's running flags, and the second one starts MainForm's
' alarms when IsAlarmRunning is False. The browse button puts the picked file's path, minus as
' many leading characters as the application folder plus a StringTable text has, into
' SecondaryTextBox, and keeps the full path in _currentPath between clicks.
Partial Friend NotInheritable Class OptionsForm6
    Inherits System.Windows.Forms.Form
#Region "variable declaration"
    ''' <summary>
    ''' BrowseFile does not create this dialog, so it must be assigned before the browse button is
    ''' clicked. Otherwise BrowseFile's first use of it throws, and the error is shown in a message
    ''' box.
    ''' </summary>
    Public openFileDialog As System.Windows.Forms.OpenFileDialog

    Private _fileSystem As Object
    Private _concatenatedValue As Object
    ''' <summary>
    ''' Kept between browses: a dialog that returns OK with an empty FileName reuses the previous
    ''' path.
    ''' </summary>
    Private _currentPath As String
#End Region
#Region "User Defined functions"
    ''' <summary>
    ''' The result is also kept in _concatenatedValue.
    ''' </summary>
    Public Function GetPathTag(ByRef path As Object) As Object
        ' A new object replaces _fileSystem on every call. A member of it is then read by name
        ' with path as argument, and that result, taken as a Boolean, picks which of two
        ' StringTable texts is appended to path.
        _fileSystem = CreateObject(StringTable.GetString(-1176796472), String.Empty)
        If CallByName(_fileSystem, StringTable.GetString(-1176790941), CallType.Get, path) Then
            _concatenatedValue = path & StringTable.GetString(-1176789457)
        Else
            _concatenatedValue = path & StringTable.GetString(-1176789456)
        End If
        GetPathTag = _concatenatedValue
    End Function
#End Region
#Region "User Defined Events"
    Private Sub RefreshOnLoad(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        RefreshData()
    End Sub
    Private Sub ResetAndClose(ByVal sender As Object, ByVal e As EventArgs) Handles ResetButton.Click
        BeforeDisconnect()
        ' The connection is closed before the controls are reset and the form closes.
        _dbConnection.Close()
        AfterDisconnect()
        GetButton4().Visible = False
        ' Setting Checked in code raises CheckedChanged but not Click, so ValidateSecondCheckBox
        ' shows no message here.
        GetCheckBox46().Checked = False
        If My.Forms.MainForm.transaksiTerbuka = True Then
            My.Forms.MainForm.GetTransactionButton().Text = StringTable.GetString(-1176795170)
        Else
            My.Forms.MainForm.GetTransactionButton().Text = StringTable.GetString(-1176795205)
        End If
        Me.Close()
    End Sub
    Private Sub HandleEmptyClick(ByVal sender As Object, ByVal e As EventArgs) Handles ConnectButton.Click
    End Sub
    ''' <summary>
    ''' Each of the four combinations of IsOntRunning and the box state shows its own message.
    ''' </summary>
    Private Sub ValidateFirstCheckBox(ByVal sender As Object, ByVal e As EventArgs) Handles LayoutCheckBoxOne.Click
        ' With AutoCheck on (the default), a CheckBox toggles Checked before raising Click, so
        ' each branch sees the state after this click.
        If My.Forms.MainForm.IsOntRunning = True And GetCheckBox44().Checked = False Then
            MsgBox(StringTable.GetString(-1176795234), vbInformation)
        Else
            If My.Forms.MainForm.IsOntRunning = True And GetCheckBox44().Checked = True Then
                MsgBox(StringTable.GetString(-1176795313), vbInformation)
            Else
                If My.Forms.MainForm.IsOntRunning = False And GetCheckBox44().Checked = True Then
                    MsgBox(StringTable.GetString(-1176795339), vbInformation)
                Else
                    If My.Forms.MainForm.IsOntRunning = False And GetCheckBox44().Checked = False Then
                        MsgBox(StringTable.GetString(-1176796988), vbInformation)
                    End If
                End If
            End If
        End If
    End Sub
    Private Sub StartAlarmsIfStopped(ByVal sender As Object, ByVal e As EventArgs) Handles LayoutCheckBoxTwo.Click
        ' Only the alarm flag decides here; the box's Checked state is not read. Clicking it on or
        ' off starts the alarms in the same way when they are stopped.
        If My.Forms.MainForm.IsAlarmRunning = True Then
            MessageBox.Show(StringTable.GetString(-1176797036))
        Else
            If My.Forms.MainForm.IsAlarmRunning = False Then
                MsgBox(StringTable.GetString(-1176797058), vbInformation)
                My.Forms.MainForm.StartAlarms()
            End If
        End If
    End Sub

    Private Sub ValidateSecondCheckBox(ByVal sender As Object, ByVal e As EventArgs) Handles LayoutCheckBoxThree.Click
        If My.Forms.MainForm.IsOltRunning = True And GetCheckBox46().Checked = False Then
            MsgBox(StringTable.GetString(-1176797146), vbInformation)
        Else
            If My.Forms.MainForm.IsOltRunning = True And GetCheckBox46().Checked = True Then
                MsgBox(StringTable.GetString(-1176797174), vbInformation)
            Else
                If My.Forms.MainForm.IsOltRunning = False And GetCheckBox46().Checked = True Then
                    MsgBox(StringTable.GetString(-1176796685), vbInformation)
                Else
                    If My.Forms.MainForm.IsOltRunning = False And GetCheckBox46().Checked = False Then
                        MsgBox(StringTable.GetString(-1176796739), vbInformation)
                    End If
                End If
            End If
        End If


    End Sub
    ''' <summary>
    ''' Errors, including a chosen path shorter than the base folder, are shown and leave the text
    ''' box unchanged. Cancel keeps the path.
    ''' </summary>
    Private Sub BrowseFile(ByVal sender As Object, ByVal e As EventArgs) Handles BrowseButton.Click
        Try

            ' baseFolder below rebuilds this same folder for the trim, so the two expressions must
            ' change together.
            openFileDialog.InitialDirectory = My.Application.Info.DirectoryPath & StringTable.GetString(-1176796428)
            openFileDialog.FileName = StringTable.GetString(-1176796476)
            With openFileDialog


                If .ShowDialog() <> DialogResult.OK Then Exit Sub

                If Len(.FileName) > 0 Then
                    _currentPath = .FileName
                End If

                Dim baseFolder As String
                ' Len returns Integer, and storing a length over 32767 in these Int16 variables
                ' throws OverflowException, which the Catch shows as a message.
                Dim baseLength As Int16

                baseFolder = My.Application.Info.DirectoryPath & StringTable.GetString(-1176796428)
                baseLength = Len(baseFolder)


                Dim relativeLength As Int16
                Dim pathLength As Int16
                Dim relativePath As String

                pathLength = Len(_currentPath)
                ' Trims by length only. With a 12-character base folder and a 17-character file
                ' path, the last 5 characters are kept.
                relativeLength = pathLength - baseLength
                ' A path exactly as long as the base folder gives relativeLength 0. Right then
                ' returns an empty string, and the text box is cleared.
                relativePath = Microsoft.VisualBasic.Right(_currentPath, relativeLength)

                GetSecondaryTextBox().Text = relativePath
            End With

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally

        End Try
    End Sub
    Private Sub CancelClick(ByVal sender As Object, ByVal e As EventArgs) Handles CloseButton.Click
        ' Unlike ResetAndClose, this leaves _dbConnection, the recordset and the flags as they
        ' are.
        Me.Close()

    End Sub
#End Region
End Class
