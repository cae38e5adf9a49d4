' Splits one line of text into at most twelve fields on a one-character delimiter, keeps them for
' indexed lookup, and appends them as a new row to a DAO recordset. Setting Parse picks the
' delimiter, so it must be set before Text for any splitting to happen. Setting Text does all the
' work in one pass: it opens the database and recordset, reads the main form's input, splits it,
' writes the row, then closes and releases both COM objects. GetField and NumberOfFields
' afterwards read the array and count left by the last Text assignment. DAO errors caught as
' COMException are shown on the main form's status label, not passed to the caller.
Imports ADODB

Friend NotInheritable Class DelimitedRecord3
    ''' <summary>
    ''' Number of segments stored from index 1 up. The splitter makes at most twelve searches, so
    ''' this stays between 0 and 12 and a Short cannot overflow.
    ''' </summary>
    Private _fieldCount As Short
    ''' <summary>
    ''' Index 0 holds the whole text, or an empty string when the text is empty. Segments sit at 1
    ''' through _fieldCount, so the array has _fieldCount + 1 slots.
    ''' </summary>
    Private _fields() As String
    Private _delimiter As String
    Private _text As String
    ''' <summary>
    ''' Opened at the start of each Text assignment and set back to Nothing in its Finally block, so
    ''' it is Nothing between calls.
    ''' </summary>
    Private _connection As DAO.Database
    Private _recordset As DAO.Recordset

    ''' <summary>
    ''' The getter returns the last text actually parsed, which is the form's input rather than the
    ''' value the caller assigned.
    ''' </summary>
    Public Property Text() As String
        Get
            Return _text
        End Get
        Set(ByVal Value As String)
            ' Local copies of up to twelve segments that become the row's twelve columns. Any
            ' segment the splitter never reaches stays Nothing and is written that way.
            Dim field1 As String
            Dim field2 As String
            Dim field3 As String
            Dim field4 As String
            Dim field5 As String
            Dim field6 As String
            Dim field7 As String
            Dim field8 As String
            Dim field9 As String
            Dim field10 As String
            Dim field11 As String
            Dim field12 As String
            Dim startPos As Integer
            Dim foundPos As Integer
            Dim part As String

            Try
                ' Cleared first, so a COM failure's message below stays on the status label.
                My.Forms.MainForm.StatusLabel.Text = String.Empty
                ' The database path is the application directory joined to a looked-up string.
                ' Missing.Value leaves the optional COM arguments at their defaults.
                _connection = ComBootstrap.DBEngine.OpenDatabase(My.Application.Info.DirectoryPath & StringTable.GetString(-1176814620), System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value)
                _recordset = _connection.OpenRecordset(StringTable.GetString(-1176785727), System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value)
                ' The assigned value is replaced by the form's InputText, so whatever the caller
                ' passes is not what gets parsed.
                Value = My.Forms.MainForm.InputText
                _text = Value
                ' Index 0 gets the whole text before any split, so GetField(0) returns the full
                ' input whether or not a delimiter is set.
                _fieldCount = 0
                ReDim Preserve _fields(_fieldCount)
                _fields(0) = _text
                If _text <> String.Empty Then
                    _fieldCount = 0
                    ReDim Preserve _fields(_fieldCount)
                    _fields(0) = _text
                    ' In Visual Basic, Nothing compares equal to String.Empty, so a delimiter that
                    ' was never set also takes the no-delimiter branch.
                    If _delimiter <> String.Empty Then
                        startPos = 0
                        ' Searching in the text plus one trailing delimiter makes the last segment
                        ' end on a match too. For "a,b,c" the search runs in "a,b,c," and finds
                        ' positions 2, 4 and 6. The next search starts at 7, past the end, and
                        ' returns 0, which ends the parse with three fields.
                        foundPos = InStr(startPos + 1, _text & _delimiter, _delimiter)
                        If foundPos > 0 Then
                            ' The segment runs from just after the previous delimiter up to the
                            ' one found. With startPos 2 and foundPos 4 in "a,b,c", Mid(_text, 3,
                            ' 1) gives "b".
                            part = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            field1 = part
                            ' An empty segment such as the one between two adjacent delimiters is
                            ' counted only if the looked-up replacement string is non-empty. In
                            ' either case field1 keeps the empty segment.
                            If part = String.Empty Then
                                part = StringTable.GetString(-1176785754)
                            End If
                            If part <> String.Empty Then
                                _fieldCount = _fieldCount + 1
                                ReDim Preserve _fields(_fieldCount)
                                ' The stored entry is cut from _text again, so an empty segment is
                                ' stored as empty, never as the replacement string.
                                _fields(_fieldCount) = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            End If
                        End If
                        ' The next search starts just past this delimiter, because InStr's start
                        ' is 1-based and startPos holds the delimiter's position.
                        startPos = foundPos
                        ' A zero here means the previous segment was the last one. The jump to
                        ' Done skips the remaining searches, and the segments found are written.
                        ' The same check follows each of the first eleven searches.
                        If foundPos = 0 Then GoTo Done
                        foundPos = InStr(startPos + 1, _text & _delimiter, _delimiter)
                        If foundPos > 0 Then
                            part = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            field2 = part
                            If part = String.Empty Then
                                part = StringTable.GetString(-1176785754)
                            End If
                            If part <> String.Empty Then
                                _fieldCount = _fieldCount + 1
                                ReDim Preserve _fields(_fieldCount)
                                _fields(_fieldCount) = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            End If
                        End If
                        startPos = foundPos
                        If foundPos = 0 Then GoTo Done
                        foundPos = InStr(startPos + 1, _text & _delimiter, _delimiter)
                        If foundPos > 0 Then
                            part = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            field3 = part
                            If part = String.Empty Then
                                part = StringTable.GetString(-1176785754)
                            End If
                            If part <> String.Empty Then
                                _fieldCount = _fieldCount + 1
                                ReDim Preserve _fields(_fieldCount)
                                _fields(_fieldCount) = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            End If
                        End If
                        startPos = foundPos
                        If foundPos = 0 Then GoTo Done
                        foundPos = InStr(startPos + 1, _text & _delimiter, _delimiter)
                        If foundPos > 0 Then
                            part = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            field4 = part
                            If part = String.Empty Then
                                part = StringTable.GetString(-1176785754)
                            End If
                            If part <> String.Empty Then
                                _fieldCount = _fieldCount + 1
                                ReDim Preserve _fields(_fieldCount)
                                _fields(_fieldCount) = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            End If
                        End If
                        startPos = foundPos
                        If foundPos = 0 Then GoTo Done
                        foundPos = InStr(startPos + 1, _text & _delimiter, _delimiter)
                        If foundPos > 0 Then
                            part = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            field5 = part
                            If part = String.Empty Then
                                part = StringTable.GetString(-1176785754)
                            End If
                            If part <> String.Empty Then
                                _fieldCount = _fieldCount + 1
                                ReDim Preserve _fields(_fieldCount)
                                _fields(_fieldCount) = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            End If
                        End If
                        startPos = foundPos
                        If foundPos = 0 Then GoTo Done
                        foundPos = InStr(startPos + 1, _text & _delimiter, _delimiter)
                        If foundPos > 0 Then
                            part = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            field6 = part
                            If part = String.Empty Then
                                part = StringTable.GetString(-1176785754)
                            End If
                            If part <> String.Empty Then
                                _fieldCount = _fieldCount + 1
                                ReDim Preserve _fields(_fieldCount)
                                _fields(_fieldCount) = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            End If
                        End If
                        startPos = foundPos
                        If foundPos = 0 Then GoTo Done
                        foundPos = InStr(startPos + 1, _text & _delimiter, _delimiter)
                        If foundPos > 0 Then
                            part = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            field7 = part
                            If part = String.Empty Then
                                part = StringTable.GetString(-1176785754)
                            End If
                            If part <> String.Empty Then
                                _fieldCount = _fieldCount + 1
                                ReDim Preserve _fields(_fieldCount)
                                _fields(_fieldCount) = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            End If
                        End If
                        startPos = foundPos
                        If foundPos = 0 Then GoTo Done
                        foundPos = InStr(startPos + 1, _text & _delimiter, _delimiter)
                        If foundPos > 0 Then
                            part = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            field8 = part
                            If part = String.Empty Then
                                part = StringTable.GetString(-1176785754)
                            End If
                            If part <> String.Empty Then
                                _fieldCount = _fieldCount + 1
                                ReDim Preserve _fields(_fieldCount)
                                _fields(_fieldCount) = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            End If
                        End If
                        startPos = foundPos
                        If foundPos = 0 Then GoTo Done
                        foundPos = InStr(startPos + 1, _text & _delimiter, _delimiter)
                        If foundPos > 0 Then
                            part = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            field9 = part
                            If part = String.Empty Then
                                part = StringTable.GetString(-1176785754)
                            End If
                            If part <> String.Empty Then
                                _fieldCount = _fieldCount + 1
                                ReDim Preserve _fields(_fieldCount)
                                _fields(_fieldCount) = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            End If
                        End If
                        startPos = foundPos
                        If foundPos = 0 Then GoTo Done
                        foundPos = InStr(startPos + 1, _text & _delimiter, _delimiter)
                        If foundPos > 0 Then
                            part = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            field10 = part
                            If part = String.Empty Then
                                part = StringTable.GetString(-1176785754)
                            End If
                            If part <> String.Empty Then
                                _fieldCount = _fieldCount + 1
                                ReDim Preserve _fields(_fieldCount)
                                _fields(_fieldCount) = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            End If
                        End If
                        startPos = foundPos
                        If foundPos = 0 Then GoTo Done
                        foundPos = InStr(startPos + 1, _text & _delimiter, _delimiter)
                        If foundPos > 0 Then
                            part = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            field11 = part
                            If part = String.Empty Then
                                part = StringTable.GetString(-1176785754)
                            End If
                            If part <> String.Empty Then
                                _fieldCount = _fieldCount + 1
                                ReDim Preserve _fields(_fieldCount)
                                _fields(_fieldCount) = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            End If
                        End If
                        startPos = foundPos
                        If foundPos = 0 Then GoTo Done
                        ' This is the twelfth and last search. Text after the twelfth delimiter is
                        ' never split. With thirteen segments, field12 gets the twelfth and the
                        ' thirteenth appears only inside _fields(0).
                        foundPos = InStr(startPos + 1, _text & _delimiter, _delimiter)
                        If foundPos > 0 Then
                            part = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            field12 = part
                            If part = String.Empty Then
                                part = StringTable.GetString(-1176785754)
                            End If
                            If part <> String.Empty Then
                                _fieldCount = _fieldCount + 1
                                ReDim Preserve _fields(_fieldCount)
                                _fields(_fieldCount) = Mid(_text, startPos + 1, foundPos - 1 - startPos)
                            End If
                        End If
                        startPos = foundPos
                    Else
                        ' With no delimiter the whole text becomes the single field 1, and field1
                        ' takes it for the record write below.
                        _fieldCount = 1
                        ReDim Preserve _fields(_fieldCount)
                        _fields(1) = _text
                        field1 = _text
                    End If
                Else
                    ' An empty input leaves no segments, so NumberOfFields becomes 0 and field1 to
                    ' field12 all stay Nothing.
                    _fieldCount = 0
                    ReDim Preserve _fields(_fieldCount)
                    _fields(0) = String.Empty
                End If
Done:
                ' Every path, including empty input and a short parse that jumped here, adds one
                ' new row. Fields that were never reached are written as Nothing.
                _recordset.AddNew()
                ' Columns are named by looked-up strings and filled in order from field1 to
                ' field12.
                _recordset.Fields(StringTable.GetString(-1176785752)).Value = field1
                _recordset.Fields(StringTable.GetString(-1176785731)).Value = field2
                _recordset.Fields(StringTable.GetString(-1176785790)).Value = field3
                _recordset.Fields(StringTable.GetString(-1176785773)).Value = field4
                _recordset.Fields(StringTable.GetString(-1176785819)).Value = field5
                _recordset.Fields(StringTable.GetString(-1176785802)).Value = field6
                _recordset.Fields(StringTable.GetString(-1176785850)).Value = field7
                _recordset.Fields(StringTable.GetString(-1176785845)).Value = field8
                _recordset.Fields(StringTable.GetString(-1176785826)).Value = field9
                _recordset.Fields(StringTable.GetString(-1176789309)).Value = field10
                _recordset.Fields(StringTable.GetString(-1176785869)).Value = field11
                _recordset.Fields(StringTable.GetString(-1176785864)).Value = field12
                ' The new row is committed only here. A COMException raised earlier leaves no row
                ' written, and the catch below reports it.
                _recordset.Update(1, False)
            Catch ex As System.Runtime.InteropServices.COMException
                ' Only COM errors are caught here. Any other exception still runs the Finally
                ' block and then reaches the caller.
                My.Forms.MainForm.StatusLabel.Text = StringTable.GetString(-1176785908)
            Finally
                ' The recordset is closed before the database it was opened from.
                If _recordset IsNot Nothing Then
                    _recordset.Close()
                End If
                If _connection IsNot Nothing Then
                    _connection.Close()
                End If
                ' ReleaseComObject drops the wrapper's reference at once, so the DAO objects are
                ' not kept alive until garbage collection.
                If _recordset IsNot Nothing Then
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(_recordset)
                End If
                If _connection IsNot Nothing Then
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(_connection)
                End If
                ' The next call starts without the released wrappers.
                _recordset = Nothing
                _connection = Nothing
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Holds the delimiter that the next Text assignment splits on. Changing it does not re-split
    ''' text already parsed.
    ''' </summary>
    Public Property Parse() As String
        Get
            Return _delimiter
        End Get
        Set(ByVal Value As String)
            ' Only the first character is kept, so "ab" makes "a" the delimiter. An empty value
            ' stays empty and turns splitting off.
            _delimiter = Left(Value, 1)
        End Set
    End Property

    Public Function GetField(ByVal index As Short) As String
        ' Valid indexes run from 0 (the whole text) to NumberOfFields. A larger index throws
        ' IndexOutOfRangeException. Before any Text assignment the array is Nothing, so any call
        ' fails.
        Return _fields(index)
    End Function

    Public ReadOnly Property NumberOfFields() As Short
        Get
            ' Index 0 is not counted. Empty text gives 0, no delimiter gives 1, and "a,b,c" split
            ' on "," gives 3.
            Return _fieldCount
        End Get
    End Property

    Public Function GetDataSource() As MSDATASRC.DataSource
    End Function

    Public Sub SetDataSource(ByVal Value As MSDATASRC.DataSource)
    End Sub

    Public Function GetDefaultText() As String
    End Function

    Public Sub SetLabel(ByVal Value As String)
    End Sub
End Class
