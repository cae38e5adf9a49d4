' Stand-in for the program's hidden string table, whose texts are not here. It decodes nothing:
' every key answers with a placeholder made from the key alone, its number as text.
Friend Module StringTable
    Friend Function GetString(ByVal key As Integer) As String
        Return key.ToString(Globalization.CultureInfo.InvariantCulture)
    End Function
End Module
