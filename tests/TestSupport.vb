' Creates and shows forms, runs their pending messages, and flattens their control trees. The
' assembly attribute makes the tests run one at a time.
Imports System.Windows.Forms

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Shows forms the way the program does and lets their events run.</summary>
Friend Module TestSupport
    Friend Function Open(Of T As {Form, New})() As T
        Dim f As New T()
        f.Show()
        ' Processes queued messages so that handlers raised by Show have run before the test
        ' inspects the form.
        Application.DoEvents()
        Return f
    End Function

    Friend Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Dim list As New List(Of Control)
        For Each c As Control In parent.Controls
            list.Add(c)
            ' Depth-first, so each control is listed before its own children.
            list.AddRange(AllControls(c))
        Next
        Return list
    End Function
End Module
