' Splits a line of text into fields and appends them as one new row to a table in the oid.mdb file
' beside the application. Parse must be set before Text, because setting Text reads the separator
' at that moment. Setting Text reads the main form's input, opens the database through the shared
' DAO engine, parses up to thirteen fields, writes them and then closes and releases both COM
' objects. The parsed pieces stay in memory afterwards, so GetField and NumberOfFields report on
' the last set that got past opening the table. Database errors are shown on the main form's
' status label and are not thrown.
Imports System.Runtime.InteropServices
Imports System.Runtime.InteropServices.Marshal

Friend NotInheritable Class TextRecord

    ''' <summary>
    ''' Highest used index of fieldValues. It also equals the number of parsed fields, because slot
    ''' 0 always holds the whole text.
    ''' </summary>
    Private fieldCount As Short
    ''' <summary>
    ''' Slot 0 holds the whole text and slots 1 to fieldCount hold the fields in order. It stays
    ''' Nothing until Text has been set once.
    ''' </summary>
    Private fieldValues() As String

    ''' <summary>
    ''' Holds at most one character, as set through Parse. An empty value means the text is not
    ''' split.
    ''' </summary>
    Private separator As String
    Private textValue As String

    ''' <summary>
    ''' The database and recordset are held only while a Text set runs, and Finally clears them
    ''' again.
    ''' </summary>
    Private database As DAO.Database
    Private recordset As DAO.Recordset

    Public Property Text() As String
        Get
            ' Returns the text stored by the last set, or Nothing before any set.
            Text = textValue
        End Get
        Set(ByVal Value As String)
            ' There is one local per table column, because the parse below is unrolled into
            ' thirteen identical steps. Text past the thirteenth separator is never read.
            Dim fField1 As String
            Dim fField2 As String
            Dim fField3 As String
            Dim fField4 As String
            Dim fField5 As String
            Dim fField6 As String
            Dim fField7 As String
            Dim fField8 As String
            Dim fField9 As String
            Dim fField10 As String
            Dim fField11 As String
            Dim fField12 As String
            Dim fField13 As String

            Try
                ' Cleared first, so a COM failure's message below stays on the status label.
                My.Forms.MainForm.StatusLabel.Text = ""

                ' The database is reopened on every set. Any failure here or in OpenRecordset
                ' surfaces as a COMException and skips the rest of the Try, so no row is added.
                database = ComBootstrap.DBEngine.OpenDatabase(My.Application.Info.DirectoryPath & "\oid.mdb", Reflection.Missing.Value, Reflection.Missing.Value, Reflection.Missing.Value)
                recordset = database.OpenRecordset(StringTable.GetString(-1176785727), Reflection.Missing.Value, Reflection.Missing.Value, Reflection.Missing.Value)
                ' The stored text always comes from the main form's InputText.
                Value = My.Forms.MainForm.InputText
                textValue = Value
                fieldCount = 0
                ' ReDim Preserve to bound 0 shrinks any longer array left by an earlier set to the
                ' single whole-text slot.
                ReDim Preserve fieldValues(fieldCount)
                fieldValues(0) = textValue
                ' Empty text skips parsing. A row is still added below, with every column left
                ' Nothing.
                If textValue <> "" Then

                    Dim fStartIndex As Integer
                    Dim fEndIndex As Integer
                    Dim fString As String

                    fieldCount = 0
                    ReDim Preserve fieldValues(fieldCount)
                    fieldValues(0) = textValue
                    ' With no separator the whole text counts as one field, and fField1 takes it.
                    If separator <> "" Then
                        fStartIndex = 0
                        ' Appending the separator lets the last field end on a match. For text
                        ' "ab,c" and ",", the search runs over "ab,c," and returns 3, then 5. Once
                        ' the start passes the string's length, InStr returns 0.
                        fEndIndex = InStr(fStartIndex + 1, textValue & separator, separator)
                        If fEndIndex > 0 Then
                            ' The field runs from just after the previous separator to just before
                            ' this one. For "ab,c" with start 0 and end 3 this is Mid(text, 1, 2)
                            ' = "ab". The column local keeps this raw slice, even when it is
                            ' empty.
                            fString = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            fField1 = fString
                            ' An empty field is replaced by a string-table value only in fString,
                            ' so whether it is counted depends on that value.
                            If fString = "" Then fString = StringTable.GetString(-1176785754)
                            If fString <> "" Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fieldValues(fieldCount)
                                ' The slice is taken again from the text, so fieldValues holds the
                                ' raw field and not the replacement made above.
                                fieldValues(fieldCount) = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            End If
                        End If
                        ' The next search starts just past the separator that was found, because
                        ' InStr is 1-based and fStartIndex is its 0-based offset.
                        fStartIndex = fEndIndex
                        ' A zero means the last field has been read: the fields found are written.
                        If fEndIndex = 0 Then GoTo Done

                        ' Same step for the second field. In "ab,c" the start is 3 and the match
                        ' is at 5, so Mid(text, 4, 1) = "c". A third step would then search from
                        ' 6, get 0 and jump to Done, leaving NumberOfFields at 2.
                        fEndIndex = InStr(fStartIndex + 1, textValue & separator, separator)
                        If fEndIndex > 0 Then
                            fString = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            fField2 = fString
                            If fString = "" Then fString = StringTable.GetString(-1176785754)
                            If fString <> "" Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fieldValues(fieldCount)
                                fieldValues(fieldCount) = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            End If
                        End If
                        fStartIndex = fEndIndex
                        If fEndIndex = 0 Then GoTo Done

                        ' The third to thirteenth steps repeat the same pattern, each filling the
                        ' next column local.
                        fEndIndex = InStr(fStartIndex + 1, textValue & separator, separator)
                        If fEndIndex > 0 Then
                            fString = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            fField3 = fString
                            If fString = "" Then fString = StringTable.GetString(-1176785754)
                            If fString <> "" Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fieldValues(fieldCount)
                                fieldValues(fieldCount) = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            End If
                        End If
                        fStartIndex = fEndIndex
                        If fEndIndex = 0 Then GoTo Done

                        fEndIndex = InStr(fStartIndex + 1, textValue & separator, separator)
                        If fEndIndex > 0 Then
                            fString = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            fField4 = fString
                            If fString = "" Then fString = StringTable.GetString(-1176785754)
                            If fString <> "" Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fieldValues(fieldCount)
                                fieldValues(fieldCount) = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            End If
                        End If
                        fStartIndex = fEndIndex
                        If fEndIndex = 0 Then GoTo Done

                        fEndIndex = InStr(fStartIndex + 1, textValue & separator, separator)
                        If fEndIndex > 0 Then
                            fString = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            fField5 = fString
                            If fString = "" Then fString = StringTable.GetString(-1176785754)
                            If fString <> "" Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fieldValues(fieldCount)
                                fieldValues(fieldCount) = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            End If
                        End If
                        fStartIndex = fEndIndex
                        If fEndIndex = 0 Then GoTo Done

                        fEndIndex = InStr(fStartIndex + 1, textValue & separator, separator)
                        If fEndIndex > 0 Then
                            fString = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            fField6 = fString
                            If fString = "" Then fString = StringTable.GetString(-1176785754)
                            If fString <> "" Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fieldValues(fieldCount)
                                fieldValues(fieldCount) = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            End If
                        End If
                        fStartIndex = fEndIndex
                        If fEndIndex = 0 Then GoTo Done

                        fEndIndex = InStr(fStartIndex + 1, textValue & separator, separator)
                        If fEndIndex > 0 Then
                            fString = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            fField7 = fString
                            If fString = "" Then fString = StringTable.GetString(-1176785754)
                            If fString <> "" Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fieldValues(fieldCount)
                                fieldValues(fieldCount) = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            End If
                        End If
                        fStartIndex = fEndIndex
                        If fEndIndex = 0 Then GoTo Done

                        fEndIndex = InStr(fStartIndex + 1, textValue & separator, separator)
                        If fEndIndex > 0 Then
                            fString = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            fField8 = fString
                            If fString = "" Then fString = StringTable.GetString(-1176785754)
                            If fString <> "" Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fieldValues(fieldCount)
                                fieldValues(fieldCount) = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            End If
                        End If
                        fStartIndex = fEndIndex
                        If fEndIndex = 0 Then GoTo Done

                        fEndIndex = InStr(fStartIndex + 1, textValue & separator, separator)
                        If fEndIndex > 0 Then
                            fString = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            fField9 = fString
                            If fString = "" Then fString = StringTable.GetString(-1176785754)
                            If fString <> "" Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fieldValues(fieldCount)
                                fieldValues(fieldCount) = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            End If
                        End If
                        fStartIndex = fEndIndex
                        If fEndIndex = 0 Then GoTo Done

                        fEndIndex = InStr(fStartIndex + 1, textValue & separator, separator)
                        If fEndIndex > 0 Then
                            fString = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            fField10 = fString
                            If fString = "" Then fString = StringTable.GetString(-1176785754)
                            If fString <> "" Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fieldValues(fieldCount)
                                fieldValues(fieldCount) = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            End If
                        End If
                        fStartIndex = fEndIndex
                        If fEndIndex = 0 Then GoTo Done

                        fEndIndex = InStr(fStartIndex + 1, textValue & separator, separator)
                        If fEndIndex > 0 Then
                            fString = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            fField11 = fString
                            If fString = "" Then fString = StringTable.GetString(-1176785754)
                            If fString <> "" Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fieldValues(fieldCount)
                                fieldValues(fieldCount) = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            End If
                        End If
                        fStartIndex = fEndIndex
                        If fEndIndex = 0 Then GoTo Done

                        fEndIndex = InStr(fStartIndex + 1, textValue & separator, separator)
                        If fEndIndex > 0 Then
                            fString = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            fField12 = fString
                            If fString = "" Then fString = StringTable.GetString(-1176785754)
                            If fString <> "" Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fieldValues(fieldCount)
                                fieldValues(fieldCount) = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            End If
                        End If
                        fStartIndex = fEndIndex
                        If fEndIndex = 0 Then GoTo Done

                        ' This last step has no zero check after it, because control falls through
                        ' to Done in either case.
                        fEndIndex = InStr(fStartIndex + 1, textValue & separator, separator)
                        If fEndIndex > 0 Then
                            fString = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            fField13 = fString
                            If fString = "" Then fString = StringTable.GetString(-1176785754)
                            If fString <> "" Then
                                fieldCount = fieldCount + 1
                                ReDim Preserve fieldValues(fieldCount)
                                fieldValues(fieldCount) = Mid(textValue, fStartIndex + 1, fEndIndex - 1 - fStartIndex)
                            End If
                        End If
                        fStartIndex = fEndIndex
                    Else
                        ' Without a separator there is one field, so slots 0 and 1 both hold the
                        ' whole text and NumberOfFields is 1.
                        fieldCount = 1
                        ReDim Preserve fieldValues(fieldCount)
                        fieldValues(1) = textValue
                        fField1 = textValue
                    End If

                Else
                    ' For empty text NumberOfFields is 0 and GetField(0) returns "".
                    fieldCount = 0
                    ReDim Preserve fieldValues(fieldCount)
                    fieldValues(0) = ""
                End If

                ' Columns are filled in field order, and a field that was never reached stays
                ' Nothing. The column names and the options value passed to Update
                ' come from the string table and the caller's conventions.
Done:
                ' Each successful set appends a new row and never edits an existing one. Update
                ' must follow AddNew, or the row is not saved.
                recordset.AddNew()
                recordset.Fields(StringTable.GetString(-1176785752)).Value = fField1
                recordset.Fields(StringTable.GetString(-1176785731)).Value = fField2
                recordset.Fields(StringTable.GetString(-1176785790)).Value = fField3
                recordset.Fields(StringTable.GetString(-1176785773)).Value = fField4
                recordset.Fields(StringTable.GetString(-1176785819)).Value = fField5
                recordset.Fields(StringTable.GetString(-1176785802)).Value = fField6
                recordset.Fields(StringTable.GetString(-1176785850)).Value = fField7
                recordset.Fields(StringTable.GetString(-1176785845)).Value = fField8
                recordset.Fields(StringTable.GetString(-1176785826)).Value = fField9
                recordset.Fields(StringTable.GetString(-1176791555)).Value = fField10
                recordset.Fields(StringTable.GetString(-1176789335)).Value = fField11
                recordset.Fields(StringTable.GetString(-1176785869)).Value = fField12
                recordset.Fields(StringTable.GetString(-1176785864)).Value = fField13
                recordset.Update(1, False)

            Catch Excep As COMException
                ' Only COM failures are caught here. The message replaces the label that was
                ' cleared at the start. Any other exception still runs Finally and then passes to
                ' the caller.
                My.Forms.MainForm.StatusLabel.Text = "The oid table doesn't exist. Please simulate the configuration."
            Finally
                ' Finally runs on every exit, including a failure before either object exists.
                ' Both Close calls must come before ReleaseComObject, because the runtime
                ' wrapper cannot be used once it has been released.
                If Not recordset Is Nothing Then recordset.Close()
                If Not database Is Nothing Then database.Close()
                ' Releasing drops the runtime's reference, so the COM objects are not held until
                ' garbage collection.
                If Not recordset Is Nothing Then ReleaseComObject(recordset)
                If Not database Is Nothing Then ReleaseComObject(database)
                ' The next call starts without the released wrappers.
                recordset = Nothing
                database = Nothing
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Must be set before Text, which reads the separator only while it is parsing.
    ''' </summary>
    Public Property Parse() As String
        Get
            Parse = separator
        End Get
        Set(ByVal Value As String)
            ' Only the first character is kept, so ", ;" gives a comma. An empty value leaves no
            ' separator, and Text then stores the whole text as one field.
            separator = Left(Value, 1)
        End Set
    End Property

    ''' <summary>
    ''' Index 0 returns the whole text, and 1 to NumberOfFields return the fields in order. Any
    ''' other index raises IndexOutOfRangeException. Calling this before Text has ever been set
    ''' raises NullReferenceException, because the array does not exist yet.
    ''' </summary>
    Public Function GetField(ByVal Index As Short) As String
        GetField = fieldValues(Index)
    End Function

    ReadOnly Property NumberOfFields() As Short
        Get
            ' Counts the parsed fields and not the whole-text slot. Empty text gives 0, and text
            ' with no separator gives 1.
            NumberOfFields = fieldCount
        End Get
    End Property

    Public Function GetDataSource() As MSDATASRC.DataSource
    End Function

    Public Sub SetDataSource(ByVal source As MSDATASRC.DataSource)
    End Sub

    Public Function GetCaption() As String
    End Function

    Public Sub SetCaption(ByVal caption As String)
    End Sub

End Class
