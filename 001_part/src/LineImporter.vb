''' <summary>
''' Splits one line of input on a single-character delimiter and saves up to twelve of its slices as
''' a new row in a DAO recordset, while also keeping the slices in an array for later lookup. Parse
''' sets the delimiter, which only takes effect for later Text assignments. Each Text assignment
''' reads the line from the main form's input, not from the value passed, then opens the database
''' and recordset, parses, adds the row and releases both COM objects before returning. GetField and
''' NumberOfFields then read the array and count left by the last Text assignment, where element 0
''' always holds the whole line and slices start at index 1.
''' </summary>
Friend NotInheritable Class LineImporter
''' <summary>
''' Count of slices stored in gvarParse from index 1 onward: 0 for an empty line and 1 when no
''' delimiter is set.
''' </summary>
Private glngParseNumber As Short
''' <summary>
''' Slices of the last parsed line; index 0 holds the whole line, so the upper bound equals
''' glngParseNumber.
''' </summary>
Private gvarParse() As String
''' <summary>
''' Delimiter of at most one character, set through Parse.
''' </summary>
Private gstrParse As String
Dim gstrParseText As String

''' <summary>
''' DAO database and recordset, opened at the start of each Text assignment and released in its
''' Finally block, so they are Nothing between assignments.
''' </summary>
Private gobjDic As DAO.Database
Private gobjDic2 As DAO.Recordset

#Region "Methods"
''' <summary>
''' Reading gives the line stored by the last successful assignment. Assigning runs the whole
''' parse-and-save cycle, so each assignment adds one row even when the input is unchanged.
''' </summary>
Public Property Text() As String
    Get
        Return gstrParseText 'whole record
    End Get
    Set(ByVal Value As String)
        ' One local per record column. Each is set only when its slice is reached, so columns for
        ' slices never reached are written as Nothing.
        Dim str00 As String
        Dim str01 As String
        Dim str02 As String
        Dim str03 As String
        Dim str04 As String
        Dim str05 As String
        Dim str06 As String
        Dim str07 As String
        Dim str08 As String
        Dim str09 As String
        Dim str10 As String
        Dim str11 As String
        Try
            ' Cleared first, so a COM failure's message below stays on the status label.
            My.Forms.MainForm.StatusLabel.Text = String.Empty
            ' The database path is the application folder joined with a string table entry.
            ' Opening happens before the line is read, so a COM failure here or in OpenRecordset
            ' leaves the previous line, slices and count in place.
            gobjDic = ComBootstrap.DBEngine.OpenDatabase(My.Application.Info.DirectoryPath & StringTable.GetString(-1176781545), System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value)
            gobjDic2 = gobjDic.OpenRecordset(StringTable.GetString(-1176785727), System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value)
            ' The passed value is overwritten with the main form's input, so what the caller
            ' assigns is neither parsed nor stored.
            Value = My.Forms.MainForm.InputText 'whole record
            gstrParseText = Value
            glngParseNumber = 0


            ' Before either branch runs, the array is cut back to one element holding the whole
            ' line, which drops slices left from an earlier, longer line.
            ReDim Preserve gvarParse(glngParseNumber)
            gvarParse(0) = gstrParseText
            ' An empty line gets no slices and sets no str variable, yet it still falls through to
            ' ENDPARSE, so a row with every column unset is added.
            If gstrParseText = String.Empty Then
                glngParseNumber = 0
                ReDim Preserve gvarParse(glngParseNumber)
                gvarParse(0) = gstrParseText
            Else
                glngParseNumber = 0
                ReDim Preserve gvarParse(glngParseNumber)
                gvarParse(0) = gstrParseText
                ' With no delimiter set, the Else branch below stores the whole line as the single
                ' slice and as the first column.
                If gstrParse <> String.Empty Then
                    Dim lngStart As Integer
                    Dim lngLoc As Integer
                    Dim strTemp As String
                    lngStart = 0
                    ' Searching the text with one delimiter appended means the last field is found
                    ' even without a trailing delimiter. For "ab,cd" and ",", the search runs over
                    ' "ab,cd,", finds 3 and then 6, and so yields "ab" and "cd".
                    lngLoc = InStr(lngStart + 1, gstrParseText & gstrParse, gstrParse)
                    ' Each of the twelve blocks repeats this step: cut the text between lngStart
                    ' and the delimiter found, keep it in its own str variable, and append it to
                    ' gvarParse. No thirteenth search is made, so text after the twelfth delimiter
                    ' is neither stored nor counted.
                    If lngLoc > 0 Then
                        ' Mid is one-based and takes lngLoc - 1 - lngStart characters. For
                        ' "ab,cd", the second pass has lngStart 3 and lngLoc 6, giving Mid(text,
                        ' 4, 2) = "cd". Two adjacent delimiters give a length of 0 and so an empty
                        ' slice.
                        strTemp = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)

                        str00 = strTemp
                        ' An empty slice is replaced by a string table value only in strTemp,
                        ' which drives the check below. The array entry is taken again from Mid,
                        ' so it stays empty. The str variable was set before the swap, so its
                        ' column also receives the empty slice.
                        If strTemp = String.Empty Then
                            strTemp = StringTable.GetString(-1176785754)
                        End If
                        If strTemp <> String.Empty Then
                            glngParseNumber = glngParseNumber + 1
                            ReDim Preserve gvarParse(glngParseNumber)
                            gvarParse(glngParseNumber) = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)
                        End If
                    End If
                    ' lngStart moves to the delimiter just found, so the next search begins one
                    ' character after it.
                    lngStart = lngLoc
                    ' Once no delimiter is left, this jumps past the remaining searches to the
                    ' With block, which saves the slices found.
                    If lngLoc = 0 Then GoTo ENDPARSE
                    ' When the previous match was the appended delimiter at the very end, the
                    ' start lies past the searched string, so InStr returns 0 and parsing ends at
                    ' the next check.
                    lngLoc = InStr(lngStart + 1, gstrParseText & gstrParse, gstrParse)
                    If lngLoc > 0 Then
                        strTemp = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)

                        str01 = strTemp
                        If strTemp = String.Empty Then
                            strTemp = StringTable.GetString(-1176785754)
                        End If
                        If strTemp <> String.Empty Then
                            glngParseNumber = glngParseNumber + 1
                            ReDim Preserve gvarParse(glngParseNumber)
                            gvarParse(glngParseNumber) = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)
                        End If
                    End If
                    lngStart = lngLoc
                    If lngLoc = 0 Then GoTo ENDPARSE
                    lngLoc = InStr(lngStart + 1, gstrParseText & gstrParse, gstrParse)
                    If lngLoc > 0 Then
                        strTemp = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)

                        str02 = strTemp
                        If strTemp = String.Empty Then
                            strTemp = StringTable.GetString(-1176785754)
                        End If
                        If strTemp <> String.Empty Then
                            glngParseNumber = glngParseNumber + 1
                            ReDim Preserve gvarParse(glngParseNumber)
                            gvarParse(glngParseNumber) = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)
                        End If
                    End If
                    lngStart = lngLoc
                    If lngLoc = 0 Then GoTo ENDPARSE
                    lngLoc = InStr(lngStart + 1, gstrParseText & gstrParse, gstrParse)
                    If lngLoc > 0 Then
                        strTemp = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)

                        str03 = strTemp
                        If strTemp = String.Empty Then
                            strTemp = StringTable.GetString(-1176785754)
                        End If
                        If strTemp <> String.Empty Then
                            glngParseNumber = glngParseNumber + 1
                            ReDim Preserve gvarParse(glngParseNumber)
                            gvarParse(glngParseNumber) = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)
                        End If
                    End If
                    lngStart = lngLoc
                    If lngLoc = 0 Then GoTo ENDPARSE
                    lngLoc = InStr(lngStart + 1, gstrParseText & gstrParse, gstrParse)
                    If lngLoc > 0 Then
                        strTemp = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)

                        str04 = strTemp
                        If strTemp = String.Empty Then
                            strTemp = StringTable.GetString(-1176785754)
                        End If
                        If strTemp <> String.Empty Then
                            glngParseNumber = glngParseNumber + 1
                            ReDim Preserve gvarParse(glngParseNumber)
                            gvarParse(glngParseNumber) = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)
                        End If
                    End If
                    lngStart = lngLoc
                    If lngLoc = 0 Then GoTo ENDPARSE
                    lngLoc = InStr(lngStart + 1, gstrParseText & gstrParse, gstrParse)
                    If lngLoc > 0 Then
                        strTemp = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)

                        str05 = strTemp
                        If strTemp = String.Empty Then
                            strTemp = StringTable.GetString(-1176785754)
                        End If
                        If strTemp <> String.Empty Then
                            glngParseNumber = glngParseNumber + 1
                            ReDim Preserve gvarParse(glngParseNumber)
                            gvarParse(glngParseNumber) = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)
                        End If
                    End If
                    lngStart = lngLoc
                    If lngLoc = 0 Then GoTo ENDPARSE
                    lngLoc = InStr(lngStart + 1, gstrParseText & gstrParse, gstrParse)
                    If lngLoc > 0 Then
                        strTemp = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)

                        str06 = strTemp
                        If strTemp = String.Empty Then
                            strTemp = StringTable.GetString(-1176785754)
                        End If
                        If strTemp <> String.Empty Then
                            glngParseNumber = glngParseNumber + 1
                            ReDim Preserve gvarParse(glngParseNumber)
                            gvarParse(glngParseNumber) = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)
                        End If
                    End If
                    lngStart = lngLoc
                    If lngLoc = 0 Then GoTo ENDPARSE
                    lngLoc = InStr(lngStart + 1, gstrParseText & gstrParse, gstrParse)
                    If lngLoc > 0 Then
                        strTemp = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)

                        str07 = strTemp
                        If strTemp = String.Empty Then
                            strTemp = StringTable.GetString(-1176785754)
                        End If
                        If strTemp <> String.Empty Then
                            glngParseNumber = glngParseNumber + 1
                            ReDim Preserve gvarParse(glngParseNumber)
                            gvarParse(glngParseNumber) = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)
                        End If
                    End If
                    lngStart = lngLoc
                    If lngLoc = 0 Then GoTo ENDPARSE
                    lngLoc = InStr(lngStart + 1, gstrParseText & gstrParse, gstrParse)
                    If lngLoc > 0 Then
                        strTemp = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)

                        str08 = strTemp
                        If strTemp = String.Empty Then
                            strTemp = StringTable.GetString(-1176785754)
                        End If
                        If strTemp <> String.Empty Then
                            glngParseNumber = glngParseNumber + 1
                            ReDim Preserve gvarParse(glngParseNumber)
                            gvarParse(glngParseNumber) = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)
                        End If
                    End If
                    lngStart = lngLoc
                    If lngLoc = 0 Then GoTo ENDPARSE
                    lngLoc = InStr(lngStart + 1, gstrParseText & gstrParse, gstrParse)
                    If lngLoc > 0 Then
                        strTemp = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)

                        str09 = strTemp
                        If strTemp = String.Empty Then
                            strTemp = StringTable.GetString(-1176785754)
                        End If
                        If strTemp <> String.Empty Then
                            glngParseNumber = glngParseNumber + 1
                            ReDim Preserve gvarParse(glngParseNumber)
                            gvarParse(glngParseNumber) = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)
                        End If
                    End If
                    lngStart = lngLoc
                    If lngLoc = 0 Then GoTo ENDPARSE
                    lngLoc = InStr(lngStart + 1, gstrParseText & gstrParse, gstrParse)
                    If lngLoc > 0 Then
                        strTemp = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)

                        str10 = strTemp
                        If strTemp = String.Empty Then
                            strTemp = StringTable.GetString(-1176785754)
                        End If
                        If strTemp <> String.Empty Then
                            glngParseNumber = glngParseNumber + 1
                            ReDim Preserve gvarParse(glngParseNumber)
                            gvarParse(glngParseNumber) = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)
                        End If
                    End If
                    lngStart = lngLoc
                    If lngLoc = 0 Then GoTo ENDPARSE
                    ' This is the twelfth and last search, and its slice fills the twelfth column.
                    lngLoc = InStr(lngStart + 1, gstrParseText & gstrParse, gstrParse)
                    If lngLoc > 0 Then
                        strTemp = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)

                        str11 = strTemp
                        If strTemp = String.Empty Then
                            strTemp = StringTable.GetString(-1176785754)
                        End If
                        If strTemp <> String.Empty Then
                            glngParseNumber = glngParseNumber + 1
                            ReDim Preserve gvarParse(glngParseNumber)
                            gvarParse(glngParseNumber) = Mid(gstrParseText, lngStart + 1, lngLoc - 1 - lngStart)
                        End If
                    End If
                    ' After the twelfth block, control falls through to ENDPARSE without another
                    ' search.
                    lngStart = lngLoc
                Else
                    ' The whole line becomes slice 1, so NumberOfFields reports 1, and GetField(0)
                    ' and GetField(1) both return the line.
                    glngParseNumber = 1
                    ReDim Preserve gvarParse(glngParseNumber)
                    gvarParse(1) = gstrParseText
                    str00 = gstrParseText
                End If
            End If

ENDPARSE:
            ' Every path through the parse reaches this block. It adds one row and writes the
            ' twelve str variables, in order, to columns named by string table entries.
            With gobjDic2
                .AddNew()
                .Fields(StringTable.GetString(-1176785752)).Value = str00    '1
                .Fields(StringTable.GetString(-1176785731)).Value = str01    '2
                .Fields(StringTable.GetString(-1176785790)).Value = str02    '3
                .Fields(StringTable.GetString(-1176785773)).Value = str03    '4
                .Fields(StringTable.GetString(-1176785819)).Value = str04    '5
                .Fields(StringTable.GetString(-1176785802)).Value = str05    '6
                .Fields(StringTable.GetString(-1176785850)).Value = str06    '7
                .Fields(StringTable.GetString(-1176785845)).Value = str07    '8
                .Fields(StringTable.GetString(-1176785826)).Value = str08    '9
                .Fields(StringTable.GetString(-1176789309)).Value = str09    '10
                .Fields(StringTable.GetString(-1176785869)).Value = str10    '11
                .Fields(StringTable.GetString(-1176785864)).Value = str11    '12

                ' The new row is saved here, before the Finally block closes the recordset. A COM
                ' error raised by Update skips the save and is reported on the status label.
                .Update(1, False)
            End With
        Catch ex As Runtime.InteropServices.COMException
            ' Only COM errors are caught and shown here. Any other exception still runs the
            ' Finally cleanup and then reaches the caller.
            My.Forms.MainForm.StatusLabel.Text = StringTable.GetString(-1176785908)
        Finally
            ' Finally runs on every path, so the store objects are minimized and released even
            ' when the record is not saved.
            If gobjDic2 IsNot Nothing Then
                gobjDic2.Close()
            End If
            ' Close is called on the store object while its wrapper is still live.
            ' ReleaseComObject comes last because the wrapper cannot be used after it.
            If gobjDic IsNot Nothing Then
                gobjDic.Close()
            End If
            ' The fields are cleared afterwards, so the next Text assignment starts without the
            ' released wrappers.
            If gobjDic2 IsNot Nothing Then Runtime.InteropServices.Marshal.ReleaseComObject(gobjDic2)
            If gobjDic IsNot Nothing Then Runtime.InteropServices.Marshal.ReleaseComObject(gobjDic)
            gobjDic2 = Nothing
            gobjDic = Nothing
        End Try
    End Set
End Property

''' <summary>
''' Delimiter for the next Text assignment. Setting it does not re-parse the line already stored.
''' </summary>
Public Property Parse() As String
    Get
        Parse = gstrParse
    End Get
    Set(ByVal Value As String)
        ' Only the first character is kept, so ", " becomes ",". An empty value leaves no
        ' delimiter, and the whole line then becomes one slice.
        gstrParse = Left(Value, 1)  'only one letter cuz it needs one letter ONLY
    End Set
End Property

''' <summary>
''' Returns a value from the last Text assignment: index 0 is the whole line, and 1 through
''' NumberOfFields are the slices. Any other index throws, and until Text has been assigned the
''' array does not exist.
''' </summary>
Public Function GetField(ByVal inFieldNum As Short) As String
    GetField = gvarParse(inFieldNum)
End Function

''' <summary>
''' Counts slices only, not the whole-line entry at index 0, so it is one less than the array
''' length.
''' </summary>
Public ReadOnly Property NumberOfFields() As Short
    Get
        NumberOfFields = glngParseNumber
    End Get
End Property
#End Region

#Region "Unused Members"
''' <summary>
''' These members have empty bodies: the functions return Nothing and the setters ignore their
''' values.
''' </summary>
Public Function GetDataSource() As MSDATASRC.DataSource
End Function
Public Sub SetDataSource(ByVal Value As MSDATASRC.DataSource)
End Sub
Public Function GetTitle() As String
End Function
Public Sub SetTitle(ByVal Value As String)
End Sub
#End Region
End Class
