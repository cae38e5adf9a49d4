' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which Mono
' does not have. Only FontChangeName, which the program calls.
Imports System.Drawing

Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Module FontSupport
        ''' <summary>A copy of the font under another family name, same size and style.</summary>
        Public Function FontChangeName(ByVal CurrentFont As Font, ByVal Name As String) As Font
            Return New Font(Name, CurrentFont.Size, CurrentFont.Style, CurrentFont.Unit)
        End Function
    End Module
End Namespace
