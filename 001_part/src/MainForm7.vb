''' <summary>
''' Declares an empty class that has no members, fields or methods.
''' </summary>
Public Class MainForm7
End Class
