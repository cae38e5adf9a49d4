' Loads an ADODB recordset into a details-view ListView and writes a ListView's rows out as a
' delimited text file. The setters store the text qualifier, the one-character delimiter, the text
' length limit and an optional progress control in fields, which FillListView and ExportToFile
' then read, so they are called first. FillListView can first walk the recordset to count rows,
' which sets RecordCount for the percentage it shows while filling. ExportToFile takes its
' percentage from the list's item count instead. FillListView also reaches into MainForm for its
' record progress bar, field combo boxes and action button.
Imports Microsoft.VisualBasic.Compatibility

#Region "Procedures"
Friend NotInheritable Class ListViewExporter
    Private _columnWidths As Integer(,)
    ''' <summary>
    ''' ExportToFile's row counter, kept as a field and shared with RepeatText; after the header
    ''' loop it holds the column count, which picks the last header.
    ''' </summary>
    Private _rowIndex As Integer
    ''' <summary>
    ''' ExportToFile's column counter, shared with BuildFiller.
    ''' </summary>
    Private _colIndex As Int16
    Private _fieldIndex As Int16
    ''' <summary>
    ''' Late-bound, since it is typed Object; its Value is set only while _hasProgress is True.
    ''' </summary>
    Private _progressTarget As Object
    Private _hasProgress As Boolean
    Private _tracker As ProgressTracker
    Private _quoteChar As String
    Private _delimiterChar As String
    ''' <summary>
    ''' Characters kept from each non-null field after the first while filling rows; with the unset
    ''' value 0, Left gives an empty string, so SetMaxTextLength goes before FillListView.
    ''' </summary>
    Private _maxTextLength As Int16

    ''' <summary>
    ''' Reset to 0 on each FillListView call and raised only by its counting pass.
    ''' </summary>
    Public RecordCount As Integer
    Public OutputPath As String
    Private Declare Sub InvalidateRect Lib "user32" Alias "InvalidateRect" (ByVal hwnd As Integer, ByVal rect As Integer, ByVal eraseBackground As Integer)
    Private Declare Sub ValidateRect Lib "user32" Alias "ValidateRect" (ByVal hwnd As Integer, ByVal rect As Integer)
    Public Sub New()
        _tracker = New ProgressTracker(1)
    End Sub
    ''' <summary>
    ''' Returns True only when at least one row was loaded; when the recordset is at EOF the columns
    ''' are still rebuilt and False is returned.
    ''' </summary>
    Public Function FillListView(ByVal listView As ListView, ByVal recordset As ADODB.Recordset, ByRef oa As Object, ByRef countRecords As Object) As Boolean
        Dim rowCount As Integer
        Dim fieldIndex As Int16
        Dim item As ListViewItem
        RecordCount = 0
        ' Only this counting pass sets RecordCount, which the fill loop divides by for progress.
        ' When countRecords is not True it stays 0, and the fill shows no progress.
        If countRecords = True Then
            ' Row 1 of this two-row array gets each field name's length; only its upper bound is
            ' read again, as the field loop limit.
            ReDim _columnWidths(1, recordset.Fields.Count - 1)
            For fieldIndex = 0 To UBound(_columnWidths, 2)
                _columnWidths(1, fieldIndex) = Len(recordset.Fields(fieldIndex).Name)
                ' The two field lists are filled only while FieldListsFilled is 0.
                If My.Forms.MainForm.FieldListsFilled = 0 Then

                    My.Forms.MainForm.ComboSelector1.Items.Add(recordset.Fields(fieldIndex).Name)
                    My.Forms.MainForm.ComboSelector2.Items.Add(recordset.Fields(fieldIndex).Name)

                End If

            Next
            If recordset.EOF = False Then
                Do While recordset.EOF = False
                    For fieldIndex = 0 To UBound(_columnWidths, 2)
                        IsDBNull(recordset.Fields(fieldIndex).Value)
                    Next
                    recordset.MoveNext()

                    RecordCount = RecordCount + 1

                    ' The bar counts rows, not percent, so its Maximum must reach the record count
                    ' or setting Value throws.
                    My.Forms.MainForm.RecordProgressBar.Value = RecordCount

                    My.Forms.MainForm.RecordProgressBar.Refresh()
                Loop
                ' The count leaves the recordset at EOF; rewinding lets the fill below see the
                ' rows.
                recordset.MoveFirst()
            End If
        End If

        With listView
            .Items.Clear()
            .Columns.Clear()

            .View = View.Details
            .GridLines = True
            .FullRowSelect = True

            .Font = VB6.FontChangeName(.Font, StringTable.GetString(-1176769320))

            For fieldIndex = 1 To recordset.Fields.Count
                .Columns.Add(recordset.Fields(fieldIndex - 1).Name)
            Next

        End With

        ' Without the counting pass, a recordset already read to its end also exits here, even if
        ' it has rows.
        If recordset.EOF Then
            Exit Function
        Else

            With listView.Items
                .Clear()
                recordset.MoveFirst()
                Do While recordset.EOF = False
                    ' Field 0 becomes the item text, uncut; item text is subitem 0, so field i
                    ' lands at subitem i below.
                    item = listView.Items.Add(recordset.Fields(0).Value)
                    For fieldIndex = 1 To recordset.Fields.Count - 1
                        If IsDBNull(recordset.Fields(fieldIndex).Value) Then
                            ' A new item holds only subitem 0, so Insert appends in field order;
                            ' the Text branch serves only a subitem that already exists.
                            If item.SubItems.Count > fieldIndex Then
                                item.SubItems(fieldIndex).Text = StringTable.GetString(-1176773158)
                            Else
                                item.SubItems.Insert(fieldIndex, New ListViewItem.ListViewSubItem(Nothing, StringTable.GetString(-1176773158)))
                            End If
                        Else
                            If item.SubItems.Count > fieldIndex Then
                                item.SubItems(fieldIndex).Text = Left(recordset.Fields(fieldIndex).Value, _maxTextLength)
                            Else
                                item.SubItems.Insert(fieldIndex, New ListViewItem.ListViewSubItem(Nothing, Left(recordset.Fields(fieldIndex).Value, _maxTextLength)))
                            End If
                        End If
                    Next
                    ' A null rect marks the whole client area valid, dropping the repaint each
                    ' added row queues; the Refresh after the loop repaints once.
                    ValidateRect(listView.Handle.ToInt32, 0)
                    recordset.MoveNext()
                    rowCount = rowCount + 1
                    ' Example: row 25 of 200 gives 12.5; with RecordCount 0 the control is left
                    ' alone.
                    If _hasProgress = True And RecordCount > 0 Then _progressTarget.Value = (rowCount / RecordCount) * 100
                Loop
            End With
            listView.Refresh()
            FillListView = True
            ' recordset is passed ByVal, so only the local reference is cleared.
            recordset = Nothing
            If _hasProgress = True Then _progressTarget.Value = 0.001
            My.Forms.MainForm.ActionButton1.Enabled = True
        End If
    End Function


    ''' <summary>
    ''' Returns True only when every row was written; an empty list or any exception returns False,
    ''' and file number 1 must not already be open.
    ''' </summary>
    Public Function ExportToFile(ByRef listView As ListView, ByRef filePath As String, ByRef includeHeaders As Object) As Boolean
        Try
            If listView.Items.Count = 0 Then
                Exit Function
            End If
            FileOpen(1, filePath, Microsoft.VisualBasic.OpenMode.Output)

            If includeHeaders = True Then
                ' Example with 3 columns: the loop writes headers 0 and 1, leaves _rowIndex at 3,
                ' and the line after it writes header 2.
                For _rowIndex = 1 To listView.Columns.Count - 1
                    Print(1, _quoteChar & listView.Columns(_rowIndex - 1).Text & _quoteChar & _delimiterChar)
                Next _rowIndex
                Print(1, _quoteChar & listView.Columns(_rowIndex - 1).Text & _quoteChar & _delimiterChar)
                PrintLine(1)
            End If

            For _rowIndex = 0 To listView.Items.Count - 1
                ' With qualifier " and delimiter , a two-column row reads "a","b", since every
                ' value, the last included, is followed by the delimiter.
                Print(1, _quoteChar & listView.Items(_rowIndex).Text & _quoteChar & _delimiterChar)
                For _colIndex = 1 To listView.Columns.Count - 1
                    Print(1, _quoteChar & listView.Items(_rowIndex).SubItems(_colIndex).Text & _quoteChar & _delimiterChar)
                Next _colIndex
                PrintLine(1)
                ' The zero-based index is used, so 4 rows give 0, 25, 50 and 75.
                If _hasProgress = True Then _progressTarget.Value = (_rowIndex / listView.Items.Count) * 100
            Next _rowIndex
            ' Writes one empty line after the last row.
            PrintLine(1)
            ExportToFile = True
            FileClose(1)
            If _hasProgress = True Then _progressTarget.Value = 0.001
        Catch ex As Exception
            ' The file stays closed for the next export.
            FileClose(1)
        End Try
    End Function
    Public Sub SetMaxTextLength(ByVal length As Int16)
        _maxTextLength = length
    End Sub
    Public Sub SetFieldDelimiter(ByVal delimiter As String)
        If IsNothing(delimiter) Then
            _delimiterChar = String.Empty
        Else
            ' Only the first character is kept, so ";;" becomes ";".
            _delimiterChar = Left(delimiter, 1)
        End If
    End Sub
    Public Sub SetTextQualifier(ByVal qualifier As String)
        _quoteChar = Left(qualifier, 1)
    End Sub
    ''' <summary>
    ''' When target is not a progress bar, the previous target is kept but no longer updated.
    ''' </summary>
    Public Sub SetProgressTarget(ByVal target As Object)

        If IsProgressBar(target) Then
            _hasProgress = True
            _progressTarget = target
        Else
            _hasProgress = False
        End If
    End Sub
    ''' <summary>
    ''' Uses the shared _colIndex field as its counter. With count of 0 or less it returns Nothing.
    ''' </summary>
    Private Function BuildFiller(ByRef count As Int16) As String
        For _colIndex = 1 To count
            BuildFiller = BuildFiller & StringTable.GetString(-1176773231)
        Next _colIndex
    End Function
    ''' <summary>
    ''' Uses the shared _rowIndex field as its counter, so calling it inside ExportToFile would move
    ''' the export loop. RepeatText("ab", 3) gives "ababab", and count of 1 or less gives text once.
    ''' </summary>
    Private Function RepeatText(ByRef text As String, ByRef count As Int16) As String
        RepeatText = text
        For _rowIndex = 1 To count - 1
            RepeatText = RepeatText & text
        Next _rowIndex
    End Function
    Private Function IsProgressBar(ByVal value As Object) As Boolean
        ' Only a target whose runtime type name equals the table's text counts; anything else
        ' returns the default False.
        If TypeName(value) = StringTable.GetString(-1176773276) Then
            IsProgressBar = True
        End If
    End Function
End Class



#End Region
