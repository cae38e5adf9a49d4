Imports ADODB

Partial Friend NotInheritable Class OptionsForm4

    Inherits System.Windows.Forms.Form

#Region "Declaration"
    Private Declare Function ShellExecuteA Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    Public FileOpenDialog As Windows.Forms.OpenFileDialog
    Private _fileSystem, _concatenatedValue As Object
    Private _connectionString As String
    Private _connection As ADODB.Connection
#End Region

    Private Sub my_errs()
        MsgBox("salah #" & Err.Number & " " & Err.Description & " " & Err.Source, MsgBoxStyle.Critical)
    End Sub
    Private Sub OpenHelpDocument()
        Dim ret As Integer
        ' The 1 opens the document in a normal window. ShellExecute returns 32 or less on failure,
        ' but ret is not inspected.
        ret = ShellExecuteA(Me.Handle.ToInt32, "open", My.Application.Info.DirectoryPath & "\HelpApps\helpapps.doc", String.Empty, My.Application.Info.DirectoryPath, 1)
    End Sub

    Public Function GetPathTag(ByRef TStr As Object) As Object
        _fileSystem = CreateObject("Scripting.FileSystemObject", String.Empty)
        ' The result is the input with "|F" added when this test succeeds, otherwise "|D".
        If _fileSystem.FileExists(TStr) Then
            _concatenatedValue = TStr & "|F"
        Else
            _concatenatedValue = TStr & "|D"
        End If
        Return _concatenatedValue
    End Function
#Region "Change Text Button Menu"
    Private Sub OrderComboBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OrderComboBox.TextChanged
        ParameterTextBox3.Text = OrderComboBox.Text
    End Sub

    Private Sub TableComboBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TableComboBox.TextChanged
        ParameterTextBox4.Text = TableComboBox.Text
    End Sub
    Private Sub ColumnComboBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColumnComboBox.TextChanged
        ParameterTextBox1.Text = ColumnComboBox.Text
    End Sub
    Private Sub DatabaseComboBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DatabaseComboBox.TextChanged
        ParameterTextBox2.Text = DatabaseComboBox.Text
    End Sub
    Private Sub OrderComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OrderComboBox.SelectedIndexChanged
        ParameterTextBox3.Text = OrderComboBox.Text
    End Sub
    Private Sub TableComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TableComboBox.SelectedIndexChanged
        ParameterTextBox4.Text = TableComboBox.Text
    End Sub
    Private Sub ColumnComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColumnComboBox.SelectedIndexChanged
        ParameterTextBox1.Text = ColumnComboBox.Text
    End Sub
    ''' <summary>
    ''' Unlike DatabaseComboBox_TextChanged, this copies ThemeComboBox into ParameterTextBox5.
    ''' </summary>
    Private Sub ThemeComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThemeComboBox.SelectedIndexChanged
        ParameterTextBox5.Text = ThemeComboBox.Text
    End Sub
#End Region
    Private Sub ApplyProfile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectButton.Click
        ApplyProfile()
    End Sub
    Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        LoadProfil()
        ' ADO raises an error when closing a connection that is not open, so _connection must be
        ' open at this point.
        _connection.Close()
        Mbacadata()
        CloseButton.Visible = False
        FormatOption3.Checked = False
        ' The main screen's direction label follows transaksiTerbuka: True gives "Receive >",
        ' False gives "<Send".
        If My.Forms.MainForm.transaksiTerbuka = True Then
            My.Forms.MainForm.GetTransactionButton().Text = "Receive >"
        Else
            My.Forms.MainForm.GetTransactionButton().Text = "<Send"
        End If
        Me.Close()
    End Sub
    Private Sub SchemaOption1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SchemaOption1.Click

    End Sub
    Private Sub FormatOption1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FormatOption1.Click
        ' Every combination only shows a message and changes no state. With IsOntRunning True, both
        ' checked and unchecked give the same message.
        If My.Forms.MainForm.IsOntRunning = True And FormatOption1.Checked = False Then
            MsgBox("Pilih salah satu karakter data", MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOntRunning = True And FormatOption1.Checked = True Then
            MsgBox("Pilih salah satu karakter data", MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOntRunning = False And FormatOption1.Checked = True Then
            MsgBox("Centang jika hitam = Panel.dat", MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOntRunning = False And FormatOption1.Checked = False Then
            MsgBox("Silahkan pilih jenis character data", MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub FormatOption2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FormatOption2.Click
        If My.Forms.MainForm.IsAlarmRunning = True Then
            MessageBox.Show("Item ini selalu selalu terpilih.")
        ElseIf My.Forms.MainForm.IsAlarmRunning = False Then
            MsgBox("Harus terpilih. Jika ingin monitoring dengan arahtanda Send< pilih Menu Setting->Arah Data", MsgBoxStyle.Information)
            ' The alarms are started after the message, so IsAlarmRunning ends up True either
            ' way.
            My.Forms.MainForm.StartAlarms()
        End If
    End Sub
    Private Sub FormatOption3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FormatOption3.Click
        ' Every combination only shows a message and changes no state. With IsOltRunning True,
        ' both checked and unchecked give the same message.
        If My.Forms.MainForm.IsOltRunning = True And FormatOption3.Checked = False Then
            MsgBox("pilih salah satu Koneksi", MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOltRunning = True And FormatOption3.Checked = True Then
            MsgBox("pilih salah satu Koneksi", MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOltRunning = False And FormatOption3.Checked = True Then
            MsgBox("Tandai jika Koneksi GSM", MsgBoxStyle.Information)
        ElseIf My.Forms.MainForm.IsOltRunning = False And FormatOption3.Checked = False Then
            MsgBox("Pilih Jenis koneksi", MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub BrowseDataButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BrowseDataButton.Click
        Dim dataFolder As String
        Dim folderLength As Short
        Dim pathLength As Short
        Dim relativeLength As Short
        Dim relativePath As String
        Try
            FileOpenDialog.InitialDirectory = My.Application.Info.DirectoryPath & "\data\"
            FileOpenDialog.FileName = "*.dat"
            With FileOpenDialog
                If .ShowDialog() <> DialogResult.OK Then Exit Sub 'ShowOpen
                ' An empty FileName leaves _connectionString at its previous value, so the text
                ' box shows that earlier path.
                If Len(.FileName) > 0 Then _connectionString = .FileName
                dataFolder = My.Application.Info.DirectoryPath & "\data\"
                folderLength = Len(dataFolder)
                ' Len returns Integer but these are Short. A longer path raises an overflow, and
                ' the Catch then reports it and leaves the text box unchanged.
                pathLength = Len(_connectionString)
                relativeLength = pathLength - folderLength
                ' Takes the last relativeLength characters, which is the path relative to the data
                ' folder. For example, "C:\App\data\" (12) and "C:\App\data\a.dat" (17) give
                ' relativeLength = 5 and the result "a.dat".
                relativePath = Microsoft.VisualBasic.Right(_connectionString, relativeLength)
                DataFileTextBox.Text = relativePath

            End With
        Catch
            my_errs()
        Finally
        End Try
    End Sub
    Private Sub DiscardButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiscardButton.Click
        Me.Close()
    End Sub
    ''' <summary>Opens the connection with _connectionString when it is set and the connection is closed.</summary>
    Private Sub ApplyProfile()
        If _connection Is Nothing Then _connection = New ADODB.Connection
        If _connectionString <> "" And _connection.State = 0 Then _connection.Open(_connectionString)
    End Sub
    ''' <summary>The form has no recordset and no busy flag to clear.</summary>
    Private Sub LoadProfil()
    End Sub
    ''' <summary>The form has no loaded flag and no status text to clear.</summary>
    Private Sub Mbacadata()
    End Sub
End Class
