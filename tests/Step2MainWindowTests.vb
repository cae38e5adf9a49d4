' Checks the application's startup form and the buttons on DetailsForm and ServiceChooserForm;
' each button copies the entered text into another screen, shows that screen and disposes itself.
' FilledDetails puts v0 to v8 in DetailsForm's nine boxes in a fixed order, so each expected value
' tells which source box a target was copied from. The other screens are reached through My.Forms,
' which keeps one default instance per form type. Tests close them at the end so the next test
' gets a fresh one.
Imports System.Reflection
Imports System.Windows.Forms

Public Class Step2MainWindowTests
    <Fact>
    Public Sub Start_MakesMainFormTheStartupForm_AnMdiContainer()
        ' The program's own My.MyApplication, as its Main creates it.
        Dim appType = GetType(MainForm).Assembly.GetType("My.MyApplication")
        ' True lets CreateInstance use a non-public constructor as well.
        Dim app = Activator.CreateInstance(appType, True)
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' OnCreateMainForm is the override that sets the base class's MainForm to the startup
        ' form. That property is protected, so it is read through reflection.
        appType.GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main = CType(GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app), Form)
        Assert.IsType(Of MainForm)(main)
        Assert.True(main.IsMdiContainer)
    End Sub

    Private Shared Function FilledDetails() As DetailsForm
        Dim f = Open(Of DetailsForm)()
        ' Box i gets the value v and then i; for example HiddenRefBox gets v2.
        Dim boxes = {f.FirstNameBox, f.LastNameBox, f.HiddenRefBox, f.HiddenAmountBox, f.PostcodeBox, f.PhoneBox, f.EmailBox, f.CompanyBox, f.AddressBox}
        For i = 0 To boxes.Length - 1
            boxes(i).Text = "v" & i
        Next
        Return f
    End Function

    <Fact>
    Public Sub DetailsForm_ManualEntry_CopiesNineFieldsIntoMainForm()
        Dim f = FilledDetails()
        f.ManualEntryButton.PerformClick()
        Dim m = My.Forms.MainForm
        ' The targets are in the same order as the source boxes, so TextBox59 gets FirstNameBox's
        ' v0 and TextBox20 gets AddressBox's v8.
        Dim targets = {m.TextBox59, m.TextBox60, m.TextBox61, m.TextBox9, m.TextBox11, m.TextBox14, m.TextBox16, m.TextBox18, m.TextBox20}
        For i = 0 To targets.Length - 1
            Assert.Equal("v" & i, targets(i).Text)
        Next
        Assert.True(m.Visible)
        Assert.True(f.IsDisposed)
        m.Close()
    End Sub

    <Fact>
    Public Sub DetailsForm_Import_HandsRefAmountPostcodeToConnectionForm()
        Dim f = FilledDetails()
        f.ImportButton.PerformClick()
        Dim c = My.Forms.ConnectionForm
        ' v2, v3 and v4 come from the hidden ref, hidden amount and postcode boxes, the only three
        ' handed over.
        Assert.Equal({"v2", "v3", "v4"}, {c.RefBox.Text, c.AmountBox.Text, c.PostcodeBox.Text})
        Assert.True(c.Visible)
        Assert.True(f.IsDisposed)
        c.Close()
    End Sub

    <Fact>
    Public Sub DetailsForm_Continue_ShowsTheListScreen_CancelCopiesNothing()
        Dim f = FilledDetails()
        f.ContinueButton.PerformClick()
        Assert.True(My.Forms.DesktopToolForm.Visible)
        Assert.True(f.IsDisposed)
        My.Forms.DesktopToolForm.Close()

        ' A marker set before cancelling shows that Cancel copies nothing.
        My.Forms.MainForm.TextBox59.Text = "before"
        f = FilledDetails()
        f.CancelButton.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.Equal("before", My.Forms.MainForm.TextBox59.Text)
        My.Forms.MainForm.Close()
    End Sub

    <Fact>
    Public Sub ServiceChooser_EachOptionFillsTheServiceForm()
        ' Each name is the private field behind a WithEvents property, reached by prefixing an
        ' underscore.
        For Each pick In {"OptionOneButton", "OptionTwoButton", "OptionThreeButton"}
            Dim f = Open(Of ServiceChooserForm)()
            f.MainValueBox.Text = "country " & pick
            f.FirstValueBox.Text = "city"
            f.SecondValueBox.Text = "street"
            CType(f.GetType().GetField("_" & pick, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), Button).PerformClick()
            Dim s = My.Forms.ServiceForm
            ' Whichever option is clicked, the three values land in the same three boxes.
            Assert.Equal({"country " & pick, "city", "street"}, {s.txtPays.Text, s.txtVille.Text, s.txtRue.Text})
            Assert.True(s.Visible)
            Assert.True(f.IsDisposed)
            s.Close()
        Next
    End Sub
End Class
