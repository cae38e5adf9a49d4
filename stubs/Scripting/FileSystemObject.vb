' Stand-in for the COM class Scripting.FileSystemObject, which cannot be had here; CreateObject
' finds it by its ProgId. Only FileExists, which the program uses as a test that a path is a file.
Imports System.Runtime.InteropServices

Namespace Scripting
    <ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject
        Public Function FileExists(ByVal FileSpec As Object) As Boolean
            Return System.IO.File.Exists(CStr(FileSpec))
        End Function
    End Class
End Namespace
