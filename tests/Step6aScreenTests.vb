Imports System.Reflection
Imports System.Windows.Forms

Public Class Step6aScreenTests
    ''' <summary>The copies of the options screen: every control the class declares stands on the
    ''' open form, no group box is empty, and the group boxes hold the screen's 31 check boxes.</summary>
    <Fact>
    Public Sub OptionsScreenCopies_OpenWithTheirControlsInTheirGroupBoxes()
        Dim forms As Form() = {Open(Of DataOptionsForm)(), Open(Of DatabaseSettingsForm)(), Open(Of MainForm2)(),
                               Open(Of MainForm3)(), Open(Of OptionsForm)()}
        For Each f In forms
            Dim shown = AllControls(f).ToList()
            For Each fi In f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
                If GetType(Control).IsAssignableFrom(fi.FieldType) Then
                    Assert.True(shown.Contains(CType(fi.GetValue(f), Control)), f.GetType().Name & "." & fi.Name)
                End If
            Next
            Dim boxes = shown.OfType(Of GroupBox)().ToList()
            Assert.All(boxes, Sub(g) Assert.NotEmpty(g.Controls))
            Assert.Equal(31, boxes.Sum(Function(g) g.Controls.OfType(Of CheckBox)().Count()))
            f.Close()
        Next
    End Sub
End Class
