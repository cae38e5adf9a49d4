''' <summary>
''' Held by ListViewExporter from its construction; it keeps the step it was made with.
''' </summary>
Friend NotInheritable Class ProgressTracker
    Private ReadOnly _step As Integer

    Public Sub New(ByVal [step] As Integer)
        _step = [step]
    End Sub
End Class
