' Splits one line of text from the main form at a single-character delimiter into at most twelve
' fields, keeps them in an array, and appends them as a new row to a DAO recordset. Parse sets the
' delimiter and must be set before Text, or the whole line becomes one field. Setting Text opens
' the database and recordset, reads the line, fills the field array and the row's columns, saves
' the row, then closes and releases both COM objects in its Finally block. GetField and
' NumberOfFields read the array left by the most recent Text assignment, and slot 0 holds the
' whole line.
Option Strict Off
Option Explicit On

Imports System.Reflection
Imports VB = Microsoft.VisualBasic

''' <summary>
''' Holds one parsed line between calls. The delimiter persists across Text assignments, while the
''' field array and field count are rebuilt by each assignment that gets past opening the recordset.
''' </summary>
Friend NotInheritable Class DelimitedTextRecord

  ''' <summary>
  ''' Highest used index of mvarFields, which is also the number of fields found: 0 for an empty
  ''' line, 1 when no delimiter is set, and at most 12 otherwise.
  ''' </summary>
  Private mintFields As Short
  ''' <summary>
  ''' Slot 0 holds the whole line, or an empty string for an empty line. Slots 1 to mintFields hold
  ''' the fields in order. The array stays Nothing until a Text assignment first gets past opening
  ''' the recordset.
  ''' </summary>
  Private mvarFields() As String
  ''' <summary>
  ''' Set only through Parse, so it is always empty or one character long.
  ''' </summary>
  Private mvarDelimiter As String
  Private mvarText As String
  ''' <summary>
  ''' Both DAO objects live for a single Text assignment: they are opened at its start and closed,
  ''' released and cleared in its Finally block.
  ''' </summary>
  Private objStrmFile As DAO.Database
  Private objCsvRead As DAO.Recordset


    ''' <summary>
    ''' Setting Text parses the line and also saves a row, so each successful assignment appends
    ''' exactly one row to the recordset. Assigning twice adds two rows.
    ''' </summary>
    Public Property Text() As String
        Get
            Return mvarText
        End Get
        Set(ByVal Value As String)
            Dim lngStart As Integer
            Dim lngFind As Integer
            Dim strName As String
            ' One local per recordset column. Each segment is copied to its local as soon as it is
            ' cut, before the slot check, so the row receives it whether or not a slot is added.
            Dim field001 As String
            Dim field002 As String
            Dim field003 As String
            Dim field004 As String
            Dim field005 As String
            Dim field006 As String
            Dim field007 As String
            Dim field008 As String
            Dim field009 As String
            Dim field010 As String
            Dim field011 As String
            Dim field012 As String
            'variables to keep track of field values

            Try
                ' Cleared first, so a COM failure's message below stays on the status label.
                My.Forms.MainForm.StatusLabel.Text = String.Empty
                'create an instance of CsvRead object
                objStrmFile = ComBootstrap.DBEngine.OpenDatabase(My.Application.Info.DirectoryPath & StringTable.GetString(-1176785693), Missing.Value, Missing.Value, Missing.Value)

                'create an instance of CsvRead  object
                objCsvRead = objStrmFile.OpenRecordset(StringTable.GetString(-1176785727), Missing.Value, Missing.Value, Missing.Value)
                ' The assigned value is replaced by the main form's InputText, so the line parsed
                ' is always the form's, whatever the caller passes. mvarText changes only after
                ' both opens succeed, so a COM failure there leaves the previous line and fields
                ' in place.
                Value = My.Forms.MainForm.InputText
                mvarText = Value

                mintFields = 0
                ' Shrinking to a single slot drops the fields of the previous line before the new
                ' one is parsed.
                ReDim Preserve mvarFields(mintFields)
                mvarFields(0) = mvarText

                If mvarText <> vbNullString Then

                    mintFields = 0
                    ReDim Preserve mvarFields(mintFields)
                    mvarFields(0) = mvarText
                    ' With no delimiter set, the Else branch below stores the line unsplit.
                    If mvarDelimiter <> vbNullString Then
                        lngStart = 0

                        ' The delimiter is appended to the searched copy so the last field also
                        ' ends at a delimiter. Example: text a,b with delimiter comma is searched
                        ' as a,b, and the first search from position 1 finds 2.
                        lngFind = InStr(lngStart + 1, mvarText & mvarDelimiter, mvarDelimiter, CompareMethod.Binary)
                        ' This first search never returns 0, because the searched string always
                        ' ends with the delimiter.
                        If lngFind > 0 Then

                            ' Mid starts one character after the previous delimiter (lngStart + 1)
                            ' and takes lngFind - 1 - lngStart characters, stopping just before
                            ' this delimiter. Example: lngStart 0 and lngFind 2 give Mid(text, 1,
                            ' 1) = a. Two adjacent delimiters give an empty field.
                            strName = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            field001 = strName
                            ' The substitute string only decides whether a slot is added. The
                            ' value stored below is cut again from mvarText, so an empty segment
                            ' is stored as empty, never as the substitute.
                            If strName = vbNullString Then
                                strName = StringTable.GetString(-1176785754)
                            End If

                            If strName <> vbNullString Then
                                mintFields = mintFields + 1
                                ReDim Preserve mvarFields(mintFields)
                                mvarFields(mintFields) = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            End If
                        End If

                        ' Moving lngStart to the delimiter just found makes the next search begin
                        ' one character past it.
                        lngStart = lngFind

                        ' Any search that finds nothing jumps to Exit_Add_New, past the remaining
                        ' searches, and the fields found so far are written.
                        If lngFind = 0 Then
                            GoTo Exit_Add_New
                        End If
                        ' Continuing the example, the search from 3 finds the appended comma at 4
                        ' and cuts b. lngStart then becomes 4, and the third search starts at 5,
                        ' past the end of a,b, (length 4). InStr returns 0 and control jumps to
                        ' Exit_Add_New with two fields.
                        lngFind = InStr(lngStart + 1, mvarText & mvarDelimiter, mvarDelimiter, CompareMethod.Binary)
                        If lngFind > 0 Then

                            strName = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            field002 = strName
                            If strName = vbNullString Then
                                strName = StringTable.GetString(-1176785754)
                            End If

                            If strName <> vbNullString Then
                                mintFields = mintFields + 1
                                ReDim Preserve mvarFields(mintFields)
                                mvarFields(mintFields) = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            End If
                        End If

                        lngStart = lngFind
                        If lngFind = 0 Then
                            GoTo Exit_Add_New
                        End If

                        lngFind = InStr(lngStart + 1, mvarText & mvarDelimiter, mvarDelimiter, CompareMethod.Binary)
                        If lngFind > 0 Then

                            strName = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            field003 = strName
                            If strName = vbNullString Then
                                strName = StringTable.GetString(-1176785754)
                            End If

                            If strName <> vbNullString Then
                                mintFields = mintFields + 1
                                ReDim Preserve mvarFields(mintFields)
                                mvarFields(mintFields) = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            End If
                        End If

                        lngStart = lngFind
                        If lngFind = 0 Then
                            GoTo Exit_Add_New
                        End If

                        ' Each later block is the same except for the local it fills. mintFields
                        ' grows by one per stored slot, so slot n holds the nth field.
                        lngFind = InStr(lngStart + 1, mvarText & mvarDelimiter, mvarDelimiter, CompareMethod.Binary)
                        If lngFind > 0 Then

                            strName = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            field004 = strName
                            If strName = vbNullString Then
                                strName = StringTable.GetString(-1176785754)
                            End If

                            If strName <> vbNullString Then
                                mintFields = mintFields + 1
                                ReDim Preserve mvarFields(mintFields)
                                mvarFields(mintFields) = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            End If
                        End If

                        lngStart = lngFind
                        If lngFind = 0 Then
                            GoTo Exit_Add_New
                        End If

                        lngFind = InStr(lngStart + 1, mvarText & mvarDelimiter, mvarDelimiter, CompareMethod.Binary)
                        If lngFind > 0 Then

                            strName = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            field005 = strName
                            If strName = vbNullString Then
                                strName = StringTable.GetString(-1176785754)
                            End If

                            If strName <> vbNullString Then
                                mintFields = mintFields + 1
                                ReDim Preserve mvarFields(mintFields)
                                mvarFields(mintFields) = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            End If
                        End If

                        lngStart = lngFind
                        If lngFind = 0 Then
                            GoTo Exit_Add_New
                        End If

                        lngFind = InStr(lngStart + 1, mvarText & mvarDelimiter, mvarDelimiter, CompareMethod.Binary)
                        If lngFind > 0 Then

                            strName = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            field006 = strName
                            If strName = vbNullString Then
                                strName = StringTable.GetString(-1176785754)
                            End If

                            If strName <> vbNullString Then
                                mintFields = mintFields + 1
                                ReDim Preserve mvarFields(mintFields)
                                mvarFields(mintFields) = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            End If
                        End If

                        lngStart = lngFind
                        If lngFind = 0 Then
                            GoTo Exit_Add_New
                        End If

                        lngFind = InStr(lngStart + 1, mvarText & mvarDelimiter, mvarDelimiter, CompareMethod.Binary)
                        If lngFind > 0 Then

                            strName = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            field007 = strName
                            If strName = vbNullString Then
                                strName = StringTable.GetString(-1176785754)
                            End If

                            If strName <> vbNullString Then
                                mintFields = mintFields + 1
                                ReDim Preserve mvarFields(mintFields)
                                mvarFields(mintFields) = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            End If
                        End If

                        lngStart = lngFind
                        If lngFind = 0 Then
                            GoTo Exit_Add_New
                        End If

                        lngFind = InStr(lngStart + 1, mvarText & mvarDelimiter, mvarDelimiter, CompareMethod.Binary)
                        If lngFind > 0 Then

                            strName = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            field008 = strName
                            If strName = vbNullString Then
                                strName = StringTable.GetString(-1176785754)
                            End If

                            If strName <> vbNullString Then
                                mintFields = mintFields + 1
                                ReDim Preserve mvarFields(mintFields)
                                mvarFields(mintFields) = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            End If
                        End If

                        lngStart = lngFind
                        If lngFind = 0 Then
                            GoTo Exit_Add_New
                        End If
                        lngFind = InStr(lngStart + 1, mvarText & mvarDelimiter, mvarDelimiter, CompareMethod.Binary)
                        If lngFind > 0 Then
                            strName = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            field009 = strName
                            If strName = vbNullString Then
                                strName = StringTable.GetString(-1176785754)
                            End If

                            If strName <> vbNullString Then
                                mintFields = mintFields + 1
                                ReDim Preserve mvarFields(mintFields)
                                mvarFields(mintFields) = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            End If
                        End If

                        lngStart = lngFind
                        If lngFind = 0 Then
                            GoTo Exit_Add_New
                        End If

                        lngFind = InStr(lngStart + 1, mvarText & mvarDelimiter, mvarDelimiter, CompareMethod.Binary)
                        If lngFind > 0 Then
                            strName = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            field010 = strName
                            If strName = vbNullString Then
                                strName = StringTable.GetString(-1176785754)
                            End If

                            If strName <> vbNullString Then
                                mintFields = mintFields + 1
                                ReDim Preserve mvarFields(mintFields)
                                mvarFields(mintFields) = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            End If
                        End If

                        lngStart = lngFind
                        If lngFind = 0 Then
                            GoTo Exit_Add_New
                        End If
                        lngFind = InStr(lngStart + 1, mvarText & mvarDelimiter, mvarDelimiter, CompareMethod.Binary)
                        If lngFind > 0 Then
                            strName = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            field011 = strName
                            If strName = vbNullString Then
                                strName = StringTable.GetString(-1176785754)
                            End If

                            If strName <> vbNullString Then
                                mintFields = mintFields + 1
                                ReDim Preserve mvarFields(mintFields)
                                mvarFields(mintFields) = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            End If
                        End If

                        lngStart = lngFind
                        If lngFind = 0 Then

                            GoTo Exit_Add_New
                        End If
                        ' Twelfth and last search. Any text after the twelfth delimiter is neither
                        ' stored in mvarFields nor written to the row; for example, the thirteenth
                        ' of thirteen comma-separated values is dropped.
                        lngFind = InStr(lngStart + 1, mvarText & mvarDelimiter, mvarDelimiter, CompareMethod.Binary)
                        If lngFind > 0 Then

                            strName = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            field012 = strName
                            If strName = vbNullString Then
                                strName = StringTable.GetString(-1176785754)
                            End If

                            If strName <> vbNullString Then
                                mintFields = mintFields + 1
                                ReDim Preserve mvarFields(mintFields)
                                mvarFields(mintFields) = Mid(mvarText, lngStart + 1, lngFind - 1 - lngStart)
                            End If
                        End If

                        lngStart = lngFind

                    Else
                        ' The whole line becomes the single field, held in both slot 0 and slot 1.
                        mintFields = 1
                        ReDim Preserve mvarFields(mintFields)
                        mvarFields(1) = mvarText
                        field001 = mvarText
                    End If
                Else

                    ' For an empty line, no fields are found and slot 0 is empty, but a row is
                    ' still appended below.
                    mintFields = 0
                    ReDim Preserve mvarFields(mintFields)
                    mvarFields(0) = ""
                End If

                ' Fields past the last one found stay Nothing. With no delimiter field001 holds the
                ' whole line, and an empty line leaves every field Nothing.
Exit_Add_New:
                ' AddNew begins a new row, and the assignments below fill its columns, whose names
                ' come from StringTable. Columns are matched by name, so the order of these
                ' assignments does not affect which column receives which field.
                objCsvRead.AddNew()

                objCsvRead.Fields(StringTable.GetString(-1176785752)).Value = field001
                objCsvRead.Fields(StringTable.GetString(-1176785731)).Value = field002
                objCsvRead.Fields(StringTable.GetString(-1176785790)).Value = field003
                objCsvRead.Fields(StringTable.GetString(-1176785773)).Value = field005
                objCsvRead.Fields(StringTable.GetString(-1176785819)).Value = field006
                objCsvRead.Fields(StringTable.GetString(-1176785802)).Value = field007
                objCsvRead.Fields(StringTable.GetString(-1176785850)).Value = field004
                objCsvRead.Fields(StringTable.GetString(-1176785845)).Value = field008
                objCsvRead.Fields(StringTable.GetString(-1176785826)).Value = field009
                objCsvRead.Fields(StringTable.GetString(-1176785887)).Value = field010
                objCsvRead.Fields(StringTable.GetString(-1176785869)).Value = field011
                objCsvRead.Fields(StringTable.GetString(-1176785864)).Value = field012
                ' The row started by AddNew is saved only by this call.
                objCsvRead.Update(1, False)

            Catch ex As System.Runtime.InteropServices.COMException
                ' Only COM errors are caught and shown on the status label. Any other exception
                ' passes to the caller after Finally runs.
                My.Forms.MainForm.StatusLabel.Text = StringTable.GetString(-1176785908)

            Finally
                ' Each object is checked because an open can fail before it is assigned, leaving
                ' it Nothing.
                If Not objCsvRead Is Nothing Then
                    objCsvRead.Close()
                End If

                If Not objStrmFile Is Nothing Then
                    objStrmFile.Close()
                End If

                ' ReleaseComObject comes after both Close calls because calling a member on a
                ' fully released wrapper raises InvalidComObjectException.
                If Not objCsvRead Is Nothing Then
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(objCsvRead)
                End If
                If Not objStrmFile Is Nothing Then
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(objStrmFile)
                End If
                ' The next call starts without the released wrappers.
                objCsvRead = Nothing
                objStrmFile = Nothing
            End Try

        End Set
    End Property

    ''' <summary>
    ''' Get returns the delimiter. Set keeps only the first character, so ;; becomes ; and an empty
    ''' string clears the delimiter, after which Text stores the whole line as one field.
    ''' </summary>
    Public Property Parse() As String
        Get
            Parse = mvarDelimiter
        End Get
        Set(ByVal Value As String)
            mvarDelimiter = VB.Left(Value, 1)
        End Set
    End Property

    ''' <summary>
    ''' Returns a slot of mvarFields directly: 0 is the whole line and 1 to NumberOfFields are the
    ''' fields. An index outside that range raises an exception, as does any call made before a Text
    ''' assignment has filled the array.
    ''' </summary>
    Public Function GetField(ByVal vntField As Short) As String
        GetField = mvarFields(vntField)
    End Function

    ''' <summary>
    ''' Number of fields found by the last Text assignment, between 0 and 12. The GetField indexes
    ''' that return a field run from 1 to this value.
    ''' </summary>
    Public ReadOnly Property NumberOfFields() As Short
        Get
            NumberOfFields = mintFields
        End Get
    End Property

    Public Function GetDataSource() As MSDATASRC.DataSource

    End Function

    Public Sub SetDataSource(ByVal Value As MSDATASRC.DataSource)

    End Sub

    Public Function GetDefaultText() As String

    End Function

    Public Sub SetText(ByVal Value As String)

    End Sub
End Class
