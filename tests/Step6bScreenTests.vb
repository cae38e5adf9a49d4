' Opens each options screen copy through a shared helper and checks that every Control-typed
' property the form's own class declares is somewhere in the form's control tree. The test then
' checks that particular controls sit directly in the expected group box or panel. OptionsForm2
' must also open as a child of the visible MDI container My.Forms.MainForm.
Imports System.Reflection
Imports System.Windows.Forms

Public Class Step6bScreenTests
    ' Opens the screen and checks that every control its class declares was created and sits on it.
    Private Shared Function OpenWithAllControls(Of T As {Form, New})() As T
        Dim f = Open(Of T)()
        Dim shown = AllControls(f).ToList()
        ' DeclaredOnly keeps only properties that T itself introduces, so Control-typed properties
        ' inherited from Form are not checked.
        Dim declared = GetType(T).GetProperties(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly) _
            .Where(Function(p) GetType(Control).IsAssignableFrom(p.PropertyType)).ToList()
        ' An empty or short property list would let the loop below pass without checking anything.
        Assert.True(declared.Count > 30)
        For Each p In declared
            ' A property that returns Nothing fails here, because the gathered list holds only
            ' real controls. The message names the failing property.
            Assert.True(shown.Contains(CType(p.GetValue(f), Control)), p.Name)
        Next
        Return f
    End Function

    <Fact>
    Public Sub OptionsScreenCopies_OpenWithEachControlInItsGroup()
        Dim f3 = OpenWithAllControls(Of OptionsForm3)()
        ' Parent is the direct container, so these checks test nesting and not just presence on
        ' the form.
        Assert.Same(f3.FourthGroupBox, f3.FourthCheckBox2.Parent)
        Assert.Same(f3.SecondGroupBox, f3.SecondLabel4.Parent)
        Assert.Same(f3.OptionGroup07, f3.InputTextBox11.Parent)
        f3.Close()
        Dim f5 = OpenWithAllControls(Of OptionsForm5)()
        Assert.Same(f5._dropdownGroup, f5.StartModeCombo.Parent)
        Assert.Same(f5.ServiceGroup, f5.ServiceNameBox.Parent)
        f5.Close()
        Dim f8 = OpenWithAllControls(Of OptionsForm8)()
        Assert.Same(f8._mappingGroup, f8._moveUpButton.Parent)
        Assert.Same(f8._previewGroup, f8._filterLabel.Parent)
        f8.Close()
        Dim s = OpenWithAllControls(Of ServiceManagerForm)()
        Assert.Same(s._groupBox11, s._label26.Parent)
        Assert.Same(s._panel1, s._button1.Parent)
        s.Close()
    End Sub

    <Fact>
    Public Sub OptionsForm2_OpensInsideMainForm()
        Dim f = OpenWithAllControls(Of OptionsForm2)()
        Assert.Same(My.Forms.MainForm, f.MdiParent)
        Assert.True(f.MdiParent.IsMdiContainer AndAlso f.MdiParent.Visible)
        Assert.Same(f.OptionGroup07, f.ActionButton04.Parent)
        ' Closing the MDI parent also closes its child forms, so f is not closed separately.
        My.Forms.MainForm.Close()
    End Sub
End Class
