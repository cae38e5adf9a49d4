' Opens five screens and checks that each named control is among the form's controls. Where the
' screen has a close button, it also checks that clicking it disposes the form.
Imports System.Windows.Forms

Public Class Step1ScreenTests
    <Fact>
    Public Sub AboutDialog_StacksItsSixLabelsAndCloses()
        Dim f = Open(Of AboutDialog)()
        Dim labels = {f.HeaderLabel, f.SubheaderLabel, f.Item1Label, f.Item2Label, f.Item3Label, f.Item4Label}
        ' The first label sits at top 50. All the labels sit at left 80, and each one sits 20
        ' pixels below the bottom of the one before.
        Assert.Equal(50, labels(0).Top)
        For i = 0 To labels.Length - 1
            Assert.Equal(80, labels(i).Left)
            If i > 0 Then Assert.Equal(labels(i - 1).Bottom + 20, labels(i).Top)
        Next
        f.CloseButton.PerformClick()
        ' IsDisposed shows that the close button closed the form, not just hid it.
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutForm_OpensWithItsControlsAndCloses()
        Dim f = Open(Of AboutForm)()
        Assert.Contains(f.DescriptionLabel, AllControls(f))
        Assert.Contains(f.CloseButton, AllControls(f))
        f.CloseButton.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub DetailsForm2_OpensWithItsControlsAndCloses()
        Dim f = Open(Of DetailsForm2)()
        Assert.Contains(f.CloseButton, AllControls(f))
        ' Only a count is checked: the form must hold at least one text box.
        Assert.True(AllControls(f).OfType(Of TextBox)().Count() > 0)
        f.CloseButton.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub MainForm7_OpensWithItsButton()
        Dim f = Open(Of MainForm7)()
        Assert.Contains(f.Button6, AllControls(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub DatabaseOptionsForm_OpensWithItsControls()
        Dim f = Open(Of DatabaseOptionsForm)()
        Assert.Contains(f.FirstButton, AllControls(f))
        ' More than ten check boxes is the only check on their number.
        Assert.True(AllControls(f).OfType(Of CheckBox)().Count() > 10)
        f.Close()
    End Sub
End Class
