' Checks the copies of the options screen that carry handlers. Each copy is found by type name in
' the program's assembly, so one theory covers them all. Ctl reaches controls by name, Click
' raises OnClick as a user's click would, and Messages closes each message box with a timer and
' answers each file dialog with a given action. The tests cover the check validators over every
' pairing of a MainForm running flag with the box's state, then the alarm box, the
' combo-to-text-box handlers, logout, GetPathTag and the browse buttons. MainForm is the one
' shared My.Forms instance, so tests set the flags they need and close it afterwards.
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>The copies of the options screen that carry handlers (step 5).</summary>
Public Class Step5Tests
    ''' <summary>
    ''' IgnoreCase lets one name find either a WithEvents property or its backing field whatever its
    ''' case; Public is needed for the properties.
    ''' </summary>
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase

    Private Shared Function Show(ByVal name As String) As Form
        ' Forms are built by name with their parameterless constructor, so theory data can stay
        ' plain strings.
        Dim f = CType(Activator.CreateInstance(GetType(MainForm).Assembly.GetType(name)), Form)
        f.Show()
        ' DoEvents processes the messages that showing the form queued before the test touches its
        ' controls.
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>A control of the form by its WithEvents property or its field.</summary>
    Private Shared Function Ctl(ByVal f As Form, ByVal name As String) As Control
        Dim p = f.GetType().GetProperty(name, Flags)
        ' When no property has the name, the field is used instead. A name that is neither fails
        ' with an exception.
        Return CType(If(p IsNot Nothing, p.GetValue(f), f.GetType().GetField(name, Flags).GetValue(f)), Control)
    End Function

    ''' <summary>Clicks as the user does: a check box toggles, then Click is raised.</summary>
    Private Shared Sub Click(ByVal c As Control)
        c.GetType().GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Runs act; a timer reads each message box that comes up and closes it, and hands each file dialog to answer.</summary>
    Private Shared Function Messages(ByVal act As Action, Optional ByVal answer As Action(Of Form) = Nothing) As String()
        Dim seen As New List(Of String)
        Dim t As New Timer With {.Interval = 30}
        AddHandler t.Tick, Sub()
                               ' ToList copies the list first, because Close changes OpenForms.
                               For Each m In Application.OpenForms.OfType(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                   seen.Add(CStr(m.GetType().GetField("msgbox_text", Flags).GetValue(m)))
                                   m.Close()
                               Next
                               ' answer is reached only when a file dialog is visible, so callers
                               ' that expect no dialog can leave it Nothing.
                               For Each d In Application.OpenForms.OfType(Of Form)().Where(Function(x) x.GetType().Name = "DialogForm" And x.Visible).ToList()
                                   answer(d)
                               Next
                           End Sub
        t.Start()
        ' Finally stops the timer even when act throws, so no tick outlives the call.
        Try
            act()
        Finally
            t.Dispose()
        End Try
        Return seen.ToArray()
    End Function

    <Theory>
    <InlineData("CheckBoxValidationForm")>
    <InlineData("DatabaseQueryForm")>
    <InlineData("OptionsForm4")>
    <InlineData("OptionsForm7")>
    <InlineData("MainForm4")>
    <InlineData("MainForm5")>
    <InlineData("MainForm8")>
    Public Sub Screen_OpensWithEachDeclaredControlOnIt(ByVal name As String)
        Dim f = Show(name)
        Dim shown = AllControls(f).ToList()
        ' DeclaredOnly keeps to the form class's own fields. Every field of a Control type must be
        ' among the shown controls, and its name is the failure message.
        Dim fields = f.GetType().GetFields(Flags Or BindingFlags.DeclaredOnly).Where(Function(x) GetType(Control).IsAssignableFrom(x.FieldType)).ToList()
        Assert.NotEmpty(fields)
        For Each field In fields
            Assert.True(shown.Contains(CType(field.GetValue(f), Control)), field.Name)
        Next
        f.Close()
    End Sub

    ''' <summary>
    ''' Nothing in an expected list means the click must raise no message.
    ''' </summary>
    Private Const N As String = Nothing
    ' Messages for (flag, box) = (on, off), (on, on), (off, on), (off, off).
    Private Shared ReadOnly Ont As String() = {"-1176795234", "-1176795313", "-1176795339", "-1176796988"}
    Private Shared ReadOnly Olt As String() = {"-1176797146", "-1176797174", "-1176796685", "-1176796739"}
    ''' <summary>
    ''' In the three-state copies, a click that checks the box while the flag is off raises no
    ''' message.
    ''' </summary>
    Private Shared ReadOnly OltThreeState As String() = {"-1176797146", "-1176797174", N, "-1176796739"}
    ''' <summary>
    ''' Index 0 is the message for a click while the alarm already runs; index 1 is for the click
    ''' that starts it.
    ''' </summary>
    Private Shared ReadOnly Alarm As String() = {"-1176797036", "-1176797058"}

    ''' <summary>
    ''' Each row holds the form name, the names of its first check box, alarm box and second check
    ''' box, then their expected messages. The number strings are compared as they are with the
    ''' message text.
    ''' </summary>
    Public Shared Iterator Function Copies() As IEnumerable(Of Object())
        Yield {"CheckBoxValidationForm", "_checkBox28", "_checkBox29", "_checkBox30", Ont, Alarm, Olt}
        Yield {"DatabaseQueryForm", "Section5Option1", "Section5Option2", "Section5Option3", Ont, Alarm, OltThreeState}
        Yield {"OptionsForm7", "OntCheckBox", "AlarmCheckBox", "OltCheckBox", Ont, Alarm, OltThreeState}
        Yield {"MainForm8", "_twentyEighthCheckBox", "_twentyNinthCheckBox", "_thirtiethCheckBox", Ont, Alarm, Olt}
        ' OptionsForm4 and MainForm4 show literal texts rather than number strings, in the same
        ' four, two and four layout.
        Yield {"OptionsForm4", "FormatOption1", "FormatOption2", "FormatOption3",
            New String() {"Pilih salah satu karakter data", "Pilih salah satu karakter data", "Centang jika hitam = Panel.dat", "Silahkan pilih jenis character data"},
            New String() {"Item ini selalu selalu terpilih.", "Harus terpilih. Jika ingin monitoring dengan arahtanda Send< pilih Menu Setting->Arah Data"},
            New String() {"pilih salah satu Koneksi", "pilih salah satu Koneksi", "Tandai jika Koneksi GSM", "Pilih Jenis koneksi"}}
        Yield {"MainForm4", "_mailCheck", "_smsCheck", "_popupCheck",
            New String() {"Notifications activées : E-mails", "Nous allons vous notifier par e-mailsxqds", "Vous devez configurer le serveur SMTP", "Vous ne pouvez plus recevoir de notifcations par e-mails"},
            New String() {"Notifications activées : par téléphone!", "Vous devez inserer une carte téléphonique"},
            New String() {"Vous ne recevrez plus de notifications PopUp", "Vous allez recevoir des notifications PopUp", "Vous ne pouvez pas recevoir de notification PopUp", "Vous ne pouvez plus recevoir de notifcations PopUp"}}
    End Function

    <Theory>
    <MemberData(NameOf(Copies))>
    Public Sub CheckValidators_AnswerEachPairing_AlarmStartsOnlyWhenOff(ByVal name As String, ByVal first As String, ByVal alarmBox As String, ByVal second As String,
                                                                       ByVal firstMsgs As String(), ByVal alarmMsgs As String(), ByVal secondMsgs As String())
        Dim f = Show(name)
        Dim main = My.Forms.MainForm
        ' The first box is tested against IsOntRunning and the second against IsOltRunning.
        For Each check In {(first, "IsOntRunning", firstMsgs), (second, "IsOltRunning", secondMsgs)}
            Dim box = CType(Ctl(f, check.Item1), CheckBox)
            Dim pairings = {(True, False), (True, True), (False, True), (False, False)}
            For i = 0 To 3
                Dim p = pairings(i)
                ' Puts the box in the opposite state and swallows any message, so the click below
                ' toggles it to Item2.
                Messages(Sub() box.Checked = Not p.Item2)
                ' CallByName with CallType.Let sets the flag property named in the tuple on
                ' MainForm, late bound.
                CallByName(main, check.Item2, CallType.Let, p.Item1)
                Dim got = Messages(Sub() Click(box))
                Assert.Equal(p.Item2, box.Checked)
                ' An expected Nothing becomes an empty array and any other entry becomes a
                ' one-element array.
                Assert.Equal(If(check.Item3(i) Is Nothing, {}, {check.Item3(i)}), got)
            Next
        Next
        Dim alarm = Ctl(f, alarmBox)
        main.IsAlarmRunning = False
        Assert.Equal({alarmMsgs(1)}, Messages(Sub() Click(alarm)))
        Assert.True(main.IsAlarmRunning)
        Assert.Equal({alarmMsgs(0)}, Messages(Sub() Click(alarm)))
        Assert.True(main.IsAlarmRunning)
        f.Close()
        main.Close()
    End Sub

    <Theory>
    <InlineData("DatabaseQueryForm", "Section7ComboBox4 Section7ComboBox2 Section7ComboBox5 Section7ComboBox3 Section11ComboBox", "Section6TextBox")>
    <InlineData("OptionsForm4", "ColumnComboBox DatabaseComboBox OrderComboBox TableComboBox ThemeComboBox", "ParameterTextBox")>
    Public Sub CopyHandlers_PutTheComboTextIntoItsTextBox(ByVal name As String, ByVal combos As String, ByVal boxes As String)
        Dim f = Show(name)
        Dim i = 0
        For Each combo In combos.Split(" "c)
            i += 1
            Dim c = CType(Ctl(f, combo), ComboBox)
            c.SelectedIndex = c.Items.Add("value of " & combo)
            ' Each combo gets a new selected item, and its text must appear in the text box with
            ' the given base name and the combo's 1-based position; for example the second combo
            ' fills Section6TextBox2.
            Assert.Equal("value of " & combo, Ctl(f, boxes & i).Text)
        Next
        f.Close()
    End Sub

    <Theory>
    <InlineData("DatabaseQueryForm", "", "ThirdButton", "Section5Option3", "-1176795170", "-1176795205")>
    <InlineData("OptionsForm4", "ConnectButton", "CloseButton", "FormatOption3", "Receive >", "<Send")>
    Public Sub Logout_SetsTheTransactionButtonByTransaksiTerbuka_AndCloses(ByVal name As String, ByVal connect As String, ByVal logout As String, ByVal box As String, ByVal whenOpen As String, ByVal whenClosed As String)
        ' Both values of transaksiTerbuka are tried, each on a fresh form, because logout disposes
        ' the form.
        For Each isOpen In {True, False}
            Dim f = Show(name)
            ' Only OptionsForm4's row names a connect button, and that button is clicked before
            ' logout.
            If connect <> "" Then Click(Ctl(f, connect))
            CType(Ctl(f, box), CheckBox).Checked = True
            My.Forms.MainForm.transaksiTerbuka = isOpen
            Click(Ctl(f, logout))
            ' DatabaseQueryForm's expected texts are number strings compared with the button text
            ' as they are.
            Assert.Equal(If(isOpen, whenOpen, whenClosed), My.Forms.MainForm.GetTransactionButton().Text)
            Assert.False(CType(Ctl(f, box), CheckBox).Checked)
            Assert.True(f.IsDisposed)
        Next
        My.Forms.MainForm.Close()
    End Sub

    <Fact>
    Public Sub GetPathTag_MarksAFileWithF_AndAFolderWithD()
        Dim dir = Path.Combine(Path.GetTempPath(), "step5-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim file = Path.Combine(dir, "a.dat")
        IO.File.WriteAllText(file, "x")
        Dim f = New OptionsForm4()
        ' A file gets |F appended and a folder gets |D, with the path itself kept as given.
        Assert.Equal(file & "|F", f.GetPathTag(CObj(file)))
        Assert.Equal(dir & "|D", f.GetPathTag(CObj(dir)))
        f.Dispose()
        Directory.Delete(dir, True)
    End Sub

    <Theory>
    <InlineData("OptionsForm4", "BrowseDataButton", "DataFileTextBox", "_connectionString", "*.dat", "\data\", "a.dat")>
    <InlineData("MainForm4", "_browseButton", "_databaseBox", "_connectionString", "OID images", "\default\bad", "/a.dat")>
    <InlineData("OptionsForm6", "BrowseButton", "SecondaryTextBox", "_currentPath", "-1176796476", "-1176796428", "/a.dat")>
    Public Sub Browse_ShowsTheFilePastTheBaseFolder_CancelKeepsIt_AFileOutsideIsReported(ByVal name As String, ByVal button As String, ByVal box As String, ByVal field As String,
                                                                                          ByVal preset As String, ByVal folder As String, ByVal shown As String)
        ' The base folder is the assembly's folder plus the row's subfolder, with every backslash
        ' turned into a slash.
        Dim baseFolder = (Path.GetDirectoryName(GetType(MainForm).Assembly.Location) & folder).Replace("\", "/")
        Directory.CreateDirectory(baseFolder)
        Dim chosen = Path.Combine(baseFolder, "a.dat")
        File.WriteAllText(chosen, "")
        Dim outside = Path.GetTempFileName()
        Dim f = Show(name)
        ' pick builds a dialog answer. It types the file name into the combo box showing the row's
        ' preset text, then clicks the dialog's accept button.
        Dim pick = Function(file As String) Sub(d As Form)
                                                AllControls(d).OfType(Of ComboBox)().First(Function(c) c.Text = preset).Text = file
                                                CType(d.AcceptButton, Button).PerformClick()
                                            End Sub
        ' told counts the messages raised by a browse inside the base folder, as the baseline for
        ' the outside case.
        Dim told = Messages(Sub() Click(Ctl(f, button)), pick(chosen)).Length
        ' The box shows the chosen path past the base folder, a.dat or /a.dat depending on the
        ' row.
        Assert.Equal(shown, Ctl(f, box).Text)
        ' Cancelling the dialog must leave the stored path as the one chosen before.
        Messages(Sub() Click(Ctl(f, button)), Sub(d) CType(d.CancelButton, Button).PerformClick())
        ' The form's field keeps the full chosen path, not the shortened text the box shows.
        Assert.Equal(chosen, f.GetType().GetField(field, Flags).GetValue(f))
        ' A file outside the base folder has no path past it: one message more, and the box stays.
        Assert.Equal(told + 1, Messages(Sub() Click(Ctl(f, button)), pick(outside)).Length)
        Assert.Equal(shown, Ctl(f, box).Text)
        f.Close()
        ' Removes the base folder created under the assembly's folder, along with the chosen file.
        Directory.Delete(baseFolder, True)
        File.Delete(outside)
    End Sub
End Class
