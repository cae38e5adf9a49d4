''' <summary>
''' Splits a line of text on a one-character delimiter into at most thirteen fields and adds those
''' fields as one new row in a local Access table. Setting Parse first chooses the delimiter.
''' Setting Text then reads the main form's input, opens DevLog.mdb in the application folder, fills
''' the fields array, writes one record, and closes and releases the DAO objects before returning.
''' NumberOfFields and GetField then read that split, where index 0 is the whole text and 1 through
''' NumberOfFields are the segments. A COM failure during the set is reported only as a short
''' message on the main form's status label.
''' </summary>
Friend NotInheritable Class DelimitedRecord2
    'Comma String To Fields
    'fields must exist for indices passed.
    Dim fieldCount As Short
    ''' <summary>
    ''' Index 0 holds the whole source text after a non-empty split, and indices 1 through
    ''' fieldCount hold the segments, so the array has fieldCount + 1 entries. Each ReDim Preserve
    ''' below grows it by one slot per segment. It is Nothing until Text is first set, so GetField
    ''' throws before then.
    ''' </summary>
    Dim fields() As String
    ''' <summary>
    ''' Set only through Parse, which keeps at most the first character. The split arithmetic in
    ''' Text counts on it being exactly one character long.
    ''' </summary>
    Dim delimiter As String
    ''' <summary>
    ''' Holds the text last read from the main form's input, and the Text getter returns it, so it
    ''' is not the value a caller assigned.
    ''' </summary>
    Dim sourceText As String
    ''' <summary>
    ''' Opened and released inside each Text set, and it is Nothing between calls.
    ''' </summary>
    Dim database As DAO.Database
    ''' <summary>
    ''' Has the same lifetime as database and points at the StringToFields table only while Text is
    ''' being set.
    ''' </summary>
    Dim recordset As DAO.Recordset

    ''' <summary>
    ''' Reading Text has no side effects. Setting it opens the database, splits the form's input
    ''' again and adds one record, so each assignment writes a new row even if the text has not
    ''' changed.
    ''' </summary>
    Public Property Text() As String
        Get
            Text = sourceText
        End Get
        Set(ByVal Value As String)
            ' The part variables collect up to thirteen segments for the record. Any part the
            ' split does not reach keeps its default Nothing when it is written at Fin.
            Dim part1 As String
            Dim part2 As String
            Dim part3 As String
            Dim part4 As String
            Dim part5 As String
            Dim part6 As String
            Dim part7 As String
            Dim part8 As String
            Dim part9 As String
            Dim part10 As String
            Dim part11 As String
            Dim part12 As String
            Dim part13 As String
            Try
                ' Cleared first, so a COM failure's message below stays on the status label.
                My.Forms.MainForm.StatusLabel.Text = ""
                ' Missing.Value fills the optional COM arguments. If the file cannot be opened,
                ' the COMException handler runs before any splitting, and the previous split stays
                ' in fields.
                database = ComBootstrap.DBEngine.OpenDatabase(
                    My.Application.Info.DirectoryPath + "\DevLog.mdb", System.Reflection.Missing.Value,
                    System.Reflection.Missing.Value, System.Reflection.Missing.Value)

                recordset = database.OpenRecordset("StringToFields",
                    System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value)

                ' The assigned Value is replaced by the main form's InputText, so the setter
                ' always splits what is on the form, whatever a caller passes.
                Value = My.Forms.MainForm.InputText
                sourceText = Value
                ' Resets the split before every run, so counts from a previous text do not remain.
                fieldCount = 0
                ReDim Preserve fields(fieldCount)
                fields(0) = sourceText
                ' Empty text skips the split and goes to the Else branch further down, which
                ' leaves zero fields.
                If sourceText <> vbNullString Then
                    fieldCount = 0
                    ReDim Preserve fields(fieldCount)
                    fields(0) = sourceText
                    ' Without a delimiter, the whole text becomes the single field 1 in the Else
                    ' branch below.
                    If delimiter <> vbNullString Then
                        Dim x As Integer
                        Dim y As Integer
                        Dim segment As String

                        x = 0
                        ' Adding one delimiter to the end makes the last field end on a found
                        ' delimiter. For "a,b" the search runs in "a,b," and finds 2, then 4. The
                        ' next search starts at 5, which is past the end, so InStr returns 0.
                        y = InStr(x + 1, sourceText + delimiter, delimiter)
                        If y > 0 Then
                            ' Mid takes y - 1 - x characters starting just after the previous
                            ' delimiter. For "a,,b" the second search has x = 2 and y = 3, so the
                            ' length is 0 and the segment is empty.
                            segment = Mid(sourceText, x + 1, y - 1 - x)
                            part1 = segment
                            ' Only segment is replaced with "NULL", and only after part1 has been
                            ' set, so the test below always passes. Empty segments still count as
                            ' fields, and both part1 and fields keep the empty text. For "a,,b"
                            ' this gives fieldCount 3 with fields(2) = "".
                            If segment = vbNullString Then
                                segment = ("NULL")
                            End If
                            If segment <> vbNullString Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fields(fieldCount)
                                ' Mid is taken again instead of copying segment, so fields gets
                                ' the raw text even when segment was replaced.
                                fields(fieldCount) = Mid(sourceText, x + 1, y - 1 - x)
                            End If
                        End If
                        ' x moves to the delimiter just found, so the next InStr starts one
                        ' character after it.
                        x = y
                        ' y is 0 only after the last field has been read. Jumping to Fin skips the
                        ' remaining searches, and the fields read so far are written.
                        If (y = 0) Then
                            GoTo Fin
                        End If
                        ' Each following block repeats the first with the next part variable.
                        ' There are only thirteen blocks, so text after the thirteenth delimiter
                        ' is never stored. For fourteen comma-separated values a1 to a14, the
                        ' split ends with fieldCount 13, and a14 is dropped.
                        y = InStr(x + 1, sourceText + delimiter, delimiter)
                        If y > 0 Then
                            segment = Mid(sourceText, x + 1, y - 1 - x)
                            part2 = segment
                            If segment = vbNullString Then
                                segment = ("NULL")
                            End If
                            If segment <> vbNullString Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fields(fieldCount)
                                fields(fieldCount) = Mid(sourceText, x + 1, y - 1 - x)
                            End If
                        End If
                        x = y
                        If (y = 0) Then
                            GoTo Fin
                        End If
                        y = InStr(x + 1, sourceText + delimiter, delimiter)
                        If y > 0 Then
                            segment = Mid(sourceText, x + 1, y - 1 - x)
                            part3 = segment
                            If segment = vbNullString Then
                                segment = ("NULL")
                            End If
                            If segment <> vbNullString Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fields(fieldCount)
                                fields(fieldCount) = Mid(sourceText, x + 1, y - 1 - x)
                            End If
                        End If
                        x = y
                        If (y = 0) Then
                            GoTo Fin
                        End If
                        y = InStr(x + 1, sourceText + delimiter, delimiter)
                        If y > 0 Then
                            segment = Mid(sourceText, x + 1, y - 1 - x)
                            part4 = segment
                            If segment = vbNullString Then
                                segment = ("NULL")
                            End If
                            If segment <> vbNullString Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fields(fieldCount)
                                fields(fieldCount) = Mid(sourceText, x + 1, y - 1 - x)
                            End If
                        End If
                        x = y
                        If (y = 0) Then
                            GoTo Fin
                        End If
                        y = InStr(x + 1, sourceText + delimiter, delimiter)
                        If y > 0 Then
                            segment = Mid(sourceText, x + 1, y - 1 - x)
                            part5 = segment
                            If segment = vbNullString Then
                                segment = ("NULL")
                            End If
                            If segment <> vbNullString Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fields(fieldCount)
                                fields(fieldCount) = Mid(sourceText, x + 1, y - 1 - x)
                            End If
                        End If
                        x = y
                        If (y = 0) Then
                            GoTo Fin
                        End If
                        y = InStr(x + 1, sourceText + delimiter, delimiter)
                        If y > 0 Then
                            segment = Mid(sourceText, x + 1, y - 1 - x)
                            part6 = segment
                            If segment = vbNullString Then
                                segment = ("NULL")
                            End If
                            If segment <> vbNullString Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fields(fieldCount)
                                fields(fieldCount) = Mid(sourceText, x + 1, y - 1 - x)
                            End If
                        End If
                        x = y
                        If (y = 0) Then
                            GoTo Fin
                        End If
                        y = InStr(x + 1, sourceText + delimiter, delimiter)
                        If y > 0 Then
                            segment = Mid(sourceText, x + 1, y - 1 - x)
                            part7 = segment
                            If segment = vbNullString Then
                                segment = ("NULL")
                            End If
                            If segment <> vbNullString Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fields(fieldCount)
                                fields(fieldCount) = Mid(sourceText, x + 1, y - 1 - x)
                            End If
                        End If
                        x = y
                        If (y = 0) Then
                            GoTo Fin
                        End If
                        y = InStr(x + 1, sourceText + delimiter, delimiter)
                        If y > 0 Then
                            segment = Mid(sourceText, x + 1, y - 1 - x)
                            part8 = segment
                            If segment = vbNullString Then
                                segment = ("NULL")
                            End If
                            If segment <> vbNullString Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fields(fieldCount)
                                fields(fieldCount) = Mid(sourceText, x + 1, y - 1 - x)
                            End If
                        End If
                        x = y
                        If (y = 0) Then
                            GoTo Fin
                        End If
                        y = InStr(x + 1, sourceText + delimiter, delimiter)
                        If y > 0 Then
                            segment = Mid(sourceText, x + 1, y - 1 - x)
                            part9 = segment
                            If segment = vbNullString Then
                                segment = ("NULL")
                            End If
                            If segment <> vbNullString Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fields(fieldCount)
                                fields(fieldCount) = Mid(sourceText, x + 1, y - 1 - x)
                            End If
                        End If
                        x = y
                        If (y = 0) Then
                            GoTo Fin
                        End If
                        y = InStr(x + 1, sourceText + delimiter, delimiter)
                        If y > 0 Then
                            segment = Mid(sourceText, x + 1, y - 1 - x)
                            part10 = segment
                            If segment = vbNullString Then
                                segment = ("NULL")
                            End If
                            If segment <> vbNullString Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fields(fieldCount)
                                fields(fieldCount) = Mid(sourceText, x + 1, y - 1 - x)
                            End If
                        End If
                        x = y
                        If (y = 0) Then
                            GoTo Fin
                        End If
                        y = InStr(x + 1, sourceText + delimiter, delimiter)
                        If y > 0 Then
                            segment = Mid(sourceText, x + 1, y - 1 - x)
                            part11 = segment
                            If segment = vbNullString Then
                                segment = ("NULL")
                            End If
                            If segment <> vbNullString Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fields(fieldCount)
                                fields(fieldCount) = Mid(sourceText, x + 1, y - 1 - x)
                            End If
                        End If
                        x = y
                        If (y = 0) Then
                            GoTo Fin
                        End If
                        y = InStr(x + 1, sourceText + delimiter, delimiter)
                        If y > 0 Then
                            segment = Mid(sourceText, x + 1, y - 1 - x)
                            part12 = segment
                            If segment = vbNullString Then
                                segment = ("NULL")
                            End If
                            If segment <> vbNullString Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fields(fieldCount)
                                fields(fieldCount) = Mid(sourceText, x + 1, y - 1 - x)
                            End If
                        End If
                        x = y
                        If (y = 0) Then
                            GoTo Fin
                        End If
                        ' The last block has no jump to Fin, and control falls through to it after
                        ' x is set.
                        y = InStr(x + 1, sourceText + delimiter, delimiter)
                        If y > 0 Then
                            segment = Mid(sourceText, x + 1, y - 1 - x)
                            part13 = segment
                            If segment = vbNullString Then
                                segment = ("NULL")
                            End If
                            If segment <> vbNullString Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fields(fieldCount)
                                fields(fieldCount) = Mid(sourceText, x + 1, y - 1 - x)
                            End If
                        End If
                        x = y

                    Else
                        ' With no delimiter, fieldCount is 1 and both fields(1) and part1 hold the
                        ' whole text, so fields(0) and fields(1) are equal.
                        fieldCount = 1
                        ReDim Preserve fields(fieldCount)
                        fields(1) = sourceText
                        part1 = sourceText
                    End If
                Else
                    ' Empty text ends with zero fields. GetField(0) returns "", and any other
                    ' index is out of range.
                    fieldCount = 0
                    ReDim Preserve fields(fieldCount)
                    fields(0) = ""
                End If
' Every path through the split reaches Fin, so a record is added for each set that gets this far.
' That includes empty text, where every part is still Nothing.
Fin:
                recordset.AddNew()
                ' Each part goes to the column named on its own line. The lines are not in part
                ' order, so part5 is set at 295 and part4 at 298.
                recordset.Fields(ChrW(&H81) + ChrW(&H91) + ChrW(&H82) + ChrW(&H88)).Value = part1
                recordset.Fields(ChrW(&H81) + ChrW(&H91) + ChrW(&H82) + ChrW(&H93)).Value = part2
                recordset.Fields(ChrW(&H81) + ChrW(&H91) + ChrW(&H82) + ChrW(&H80)).Value = part3
                recordset.Fields(ChrW(&H81) + ChrW(&H91) + ChrW(&H82) + ChrW(&H89)).Value = part5
                recordset.Fields(ChrW(&H81) + ChrW(&H91) + ChrW(&H82) + ChrW(&H86)).Value = part6
                recordset.Fields(ChrW(&H81) + ChrW(&H91) + ChrW(&H82) + ChrW(&H87)).Value = part7
                recordset.Fields(ChrW(&H81) + ChrW(&H91) + ChrW(&H82) + ChrW(&H94)).Value = part4
                recordset.Fields(ChrW(&H81) + ChrW(&H91) + ChrW(&H83) + ChrW(&H85)).Value = part8
                recordset.Fields(ChrW(&H81) + ChrW(&H91) + ChrW(&H82) + ChrW(&H95)).Value = part9
                recordset.Fields(ChrW(&H81) + ChrW(&H91) + ChrW(&H82) + ChrW(&H90)).Value = part10
                recordset.Fields(ChrW(&H81) + ChrW(&H91) + ChrW(&H82) + ChrW(&H81)).Value = part11
                recordset.Fields(ChrW(&H81) + ChrW(&H91) + ChrW(&H82) + ChrW(&H84)).Value = part12
                ' The thirteenth column name comes from StringTable rather than from character
                ' codes.
                recordset.Fields(StringTable.GetString(-1176785864)).Value = part13
                ' Commits the row started by AddNew. Until this runs, nothing from this set is
                ' stored.
                recordset.Update(1, False)
            Catch ex As System.Runtime.InteropServices.COMException
                ' If the failure comes from AddNew, a field write or Update, fields and fieldCount
                ' already hold the new split even though no row was stored. Exceptions of other
                ' types are not caught and leave the property after Finally runs.
                My.Forms.MainForm.StatusLabel.Text = ("COM+")
            Finally
                ' Both Close calls come before ReleaseComObject, because those calls still
                ' need the live references.
                If recordset IsNot Nothing Then
                    recordset.Close()
                End If
                If database IsNot Nothing Then
                    database.Close()
                End If
                If recordset IsNot Nothing Then
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(recordset)
                End If
                If database IsNot Nothing Then
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(database)
                End If
                ' The next call starts without the released wrappers.
                recordset = Nothing
                database = Nothing
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Parse holds the delimiter, not a parse action. It must be set before Text for the split to
    ''' use it.
    ''' </summary>
    Public Property Parse() As String
        Get
            Parse = delimiter
        End Get
        Set(ByVal Value As String)
            ' Left keeps only the first character, so a value such as ", " splits on the comma
            ' alone. An empty value leaves the delimiter empty, and Text then keeps the whole text
            ' as one field.
            delimiter = Left(Value, 1)
        End Set
    End Property

    ''' <summary>
    ''' Reads straight from fields with no range check of its own. After a set, valid indices run
    ''' from 0, the whole text, to NumberOfFields, and any other index raises
    ''' IndexOutOfRangeException. For "a,b", GetField(1) is "a" and GetField(2) is "b".
    ''' </summary>
    Public Function GetField(ByVal i As Short) As String
        GetField = fields(i)
    End Function

    ''' <summary>
    ''' Counts segments only, not the whole text in fields(0). It is 0 for empty text and at most
    ''' 13.
    ''' </summary>
    Public ReadOnly Property NumberOfFields() As Short
        Get
            NumberOfFields = fieldCount
        End Get
    End Property

    Public Function GetDataSource() As MSDATASRC.DataSource
    End Function

    Public Sub SetDataSource(ByVal Source As MSDATASRC.DataSource)
    End Sub

    Public Function GetSourceName() As String
    End Function

    Public Sub SetSource(ByVal Source As String)
    End Sub

End Class
