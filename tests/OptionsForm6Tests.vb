' Drives the options screen OptionsForm6 through its controls and checks the messages it shows and
' the MainForm flags and text it changes, then fills and exports a ListView with ListViewExporter.
' Messages wraps each action so that a timer reads and closes each message box instead of letting
' it block the test. UserClick reproduces a real click. The tests share the one My.Forms.MainForm,
' so each sets the flags it depends on before acting.
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Mono.Data.Sqlite

''' <summary>The options screen's handlers, driven through its controls, and ListViewExporter.</summary>
Public Class OptionsForm6Tests
    ''' <summary>
    ''' Instance and NonPublic reach the message box form's private text field and the protected
    ''' Control.OnClick.
    ''' </summary>
    Private Const Hidden = BindingFlags.Instance Or BindingFlags.NonPublic

    ''' <summary>Runs act; a timer reads each message box (a Form under Mono) that comes, and closes it.</summary>
    Private Shared Function Messages(act As Action) As List(Of String)
        ' seen keeps a box from being read twice if a tick comes before Close has taken it out of
        ' OpenForms.
        Dim got As New List(Of String), seen As New HashSet(Of Form)
        ' This is the Windows Forms timer, whose ticks run on the UI thread while the modal box
        ' pumps messages; that is what lets it close the box.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               ' ToList takes a snapshot first, since closing a form changes
                               ' OpenForms during the loop.
                               For Each m In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                   ' msgbox_text is the private field holding the text of Mono's
                                   ' MessageBoxForm.
                                   If seen.Add(m) Then got.Add(CStr(m.GetType().GetField("msgbox_text", Hidden).GetValue(m))) : m.Close()
                               Next
                           End Sub
        t.Start()
        act()
        t.Dispose()
        Return got
    End Function

    ''' <summary>A user's click on a check box: it toggles the box and raises Click.</summary>
    Private Shared Sub UserClick(box As CheckBox)
        ' Reflection on Control finds the protected OnClick; Invoke dispatches virtually, so
        ' CheckBox's own override runs.
        GetType(Control).GetMethod("OnClick", Hidden).Invoke(box, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The four expected string ids follow the loop's order: flag on with the box ending unchecked,
    ''' on and checked, off and checked, off and unchecked.
    ''' </summary>
    Private Shared Sub AssertPairings(box As Func(Of OptionsForm6, CheckBox), flag As Action(Of Boolean), onUnchecked As Integer, onChecked As Integer, offChecked As Integer, offUnchecked As Integer)
        Dim f = Open(Of OptionsForm6)()
        ' Each tuple is (flag, box state after the click, expected message id).
        For Each p In {(True, False, onUnchecked), (True, True, onChecked), (False, True, offChecked), (False, False, offUnchecked)}
            flag(p.Item1)
            ' Puts the box in the opposite state first and swallows any message that change
            ' raises, so the click then lands on the state in Item2.
            Messages(Sub() box(f).Checked = Not p.Item2)
            ' The click must raise exactly one message, the text of that id.
            Assert.Equal({StringTable.GetString(p.Item3)}, Messages(Sub() UserClick(box(f))))
            Assert.Equal(p.Item2, box(f).Checked)
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub CheckValidators_AnswerEachPairingOfTheMainFormFlagAndTheBox()
        ' CheckBox44 is tested against IsOntRunning, CheckBox46 against IsOltRunning.
        AssertPairings(Function(f) f.GetCheckBox44(), Sub(v) My.Forms.MainForm.IsOntRunning = v, -1176795234, -1176795313, -1176795339, -1176796988)
        AssertPairings(Function(f) f.GetCheckBox46(), Sub(v) My.Forms.MainForm.IsOltRunning = v, -1176797146, -1176797174, -1176796685, -1176796739)
    End Sub

    <Fact>
    Public Sub AlarmBox_TellsAndStartsTheAlarmsWhenOff_OnlyTellsWhenOn()
        Dim f = Open(Of OptionsForm6)()
        My.Forms.MainForm.IsAlarmRunning = False
        ' With the alarm off, a click shows one message and turns IsAlarmRunning on. A second
        ' click shows another message and leaves it on.
        Assert.Equal({StringTable.GetString(-1176797058)}, Messages(Sub() UserClick(f.GetCheckBox45())))
        Assert.True(My.Forms.MainForm.IsAlarmRunning)
        Assert.Equal({StringTable.GetString(-1176797036)}, Messages(Sub() UserClick(f.GetCheckBox45())))
        Assert.True(My.Forms.MainForm.IsAlarmRunning)
        f.Close()
    End Sub

    <Fact>
    Public Sub ResetButton_HidesItself_ClearsTheSecondBox_SetsTheTransactionText_Closes()
        ' Runs twice, to see the transaction button's text for an open and for a closed
        ' transaction.
        For Each opened In {True, False}
            Dim f = Open(Of OptionsForm6)()
            Dim hiddenAtClose = False
            ' Visibility is read while the form is closing, because afterwards the form is
            ' disposed.
            AddHandler f.FormClosing, Sub() hiddenAtClose = Not f.GetButton4().Visible
            ' Checking the box first gives the reset something to clear; any message this raises
            ' is swallowed.
            Messages(Sub() f.GetCheckBox46().Checked = True)
            My.Forms.MainForm.transaksiTerbuka = opened
            ' The reset itself must raise no message box.
            Assert.Empty(Messages(Sub() f.GetButton4().PerformClick()))
            Assert.True(hiddenAtClose)
            Assert.False(f.GetCheckBox46().Checked)
            ' transaksiTerbuka picks the id: the first when True, the second when False.
            Assert.Equal(StringTable.GetString(If(opened, -1176795170, -1176795205)), My.Forms.MainForm.GetTransactionButton().Text)
            Assert.True(f.IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub FillListView_ListsTheRecordsetOpenedThroughAdodb()
        ' A temp SQLite file with two rows, one of them with a NULL city, read back through the
        ' ADODB classes.
        Dim db = Path.GetTempFileName()
        Using c As New SqliteConnection("Data Source=" & db)
            c.Open()
            Using cmd = c.CreateCommand()
                cmd.CommandText = "CREATE TABLE t(id INTEGER, name TEXT, city TEXT); INSERT INTO t VALUES (1, 'Alexandra', 'Lyon'), (2, 'Bo', NULL)"
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Dim cn As New ADODB.Connection
        cn.Open("Data Source=" & db)
        Dim rs As New ADODB.Recordset
        rs.Open("SELECT id, name, city FROM t ORDER BY id", cn)
        Dim m = My.Forms.MainForm
        ' With FieldListsFilled at 0, FillListView also fills both combo selectors with the field
        ' names. At 1 it leaves them alone, as the second fill checks.
        m.FieldListsFilled = 0
        m.ComboSelector1.Items.Clear() : m.ComboSelector2.Items.Clear()
        Dim host As New Form, lv As New ListView
        host.Controls.Add(lv) : host.Show()
        Dim ex As New ListViewExporter()
        ' A maximum of 3 cuts Alexandra to Ale and Lyon to Lyo; Bo is shorter and stays whole.
        ex.SetMaxTextLength(3)
        Assert.True(ex.FillListView(lv, rs, Nothing, True))
        Dim names = {"id", "name", "city"}
        Assert.Equal(names, lv.Columns.Cast(Of ColumnHeader)().Select(Function(h) h.Text))
        Dim cells = lv.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text).ToArray())
        ' A NULL cell shows the text of a StringTable entry.
        Assert.Equal({({"1", "Ale", "Lyo"}), ({"2", "Bo", StringTable.GetString(-1176773158)})}, cells)
        Assert.Equal(names, m.ComboSelector1.Items.Cast(Of String)())
        Assert.Equal(names, m.ComboSelector2.Items.Cast(Of String)())

        m.FieldListsFilled = 1
        rs.Open("SELECT id, name FROM t WHERE id > 2", cn)
        ' A query with no rows makes FillListView return False. The columns are still rebuilt from
        ' the new recordset, and the old items are cleared.
        Assert.False(ex.FillListView(lv, rs, Nothing, True))
        Assert.Equal({"id", "name"}, lv.Columns.Cast(Of ColumnHeader)().Select(Function(h) h.Text))
        Assert.Empty(lv.Items)
        Assert.Equal(names, m.ComboSelector1.Items.Cast(Of String)())
        cn.Close()
        host.Close()
        File.Delete(db)
    End Sub

    <Fact>
    Public Sub ExportToFile_WritesQualifiedDelimitedCells_NoFileForAnEmptyList()
        Dim lv As New ListView
        lv.Columns.Add("a") : lv.Columns.Add("b")
        lv.Items.Add("1").SubItems.Add("x")
        lv.Items.Add("2").SubItems.Add("y")
        Dim ex As New ListViewExporter()
        ' Each cell is wrapped in the qualifier and followed by the delimiter, the last cell on a
        ' line included.
        ex.SetFieldDelimiter(";") : ex.SetTextQualifier("'")
        Dim file1 = Path.GetTempFileName()
        Assert.True(ex.ExportToFile(lv, file1, True))
        ' CRs are removed before splitting on LF, so the line ending does not matter. The two
        ' trailing empty entries show the text ends with an empty line after the last row.
        Assert.Equal({"'a';'b';", "'1';'x';", "'2';'y';", "", ""}, File.ReadAllText(file1).Replace(vbCr, "").Split(ChrW(10)))
        ' False leaves out the header row, so the first line is the first item.
        Assert.True(ex.ExportToFile(lv, file1, False))
        Assert.Equal("'1';'x';", File.ReadAllLines(file1)(0))
        File.Delete(file1)

        Dim file2 = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        ' An empty ListView returns False and creates no file. A fresh GUID name makes the
        ' File.Exists check meaningful.
        Assert.False(ex.ExportToFile(New ListView, file2, True))
        Assert.False(File.Exists(file2))
    End Sub
End Class
