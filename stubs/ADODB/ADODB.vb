' Stand-in for the ADODB (ActiveX Data Objects) library, which is COM and cannot be had here.
' Only the members that the program calls. A connection string of the form "Data Source=<file>"
' opens a real SQLite database through Mono.Data.Sqlite; a recordset reads real rows from it.
Imports System.Data
Imports Mono.Data.Sqlite

Namespace ADODB

    Public Class Connection
        Private _inner As SqliteConnection

        Public Property ConnectionString As String

        Public ReadOnly Property State As Integer
            Get
                If _inner IsNot Nothing AndAlso _inner.State = ConnectionState.Open Then Return 1
                Return 0
            End Get
        End Property

        Public Sub Open(Optional ByVal ConnectionString As String = Nothing)
            If ConnectionString IsNot Nothing Then Me.ConnectionString = ConnectionString
            _inner = New SqliteConnection(Me.ConnectionString)
            _inner.Open()
        End Sub

        Public Sub Close()
            ' Close on a closed connection does nothing here, unlike ADO, which raises an error.
            ' Recordset.Close below behaves the same way.
            If _inner IsNot Nothing Then _inner.Close()
            _inner = Nothing
        End Sub

        Friend ReadOnly Property Inner As SqliteConnection
            Get
                If _inner Is Nothing Then Throw New InvalidOperationException("The connection is closed.")
                Return _inner
            End Get
        End Property
    End Class

    Public Class ConnectionClass
        Inherits Connection
    End Class

    Public Class Command
    End Class

    Public Class CommandClass
        Inherits Command
    End Class

    Public Class Field
        Friend Sub New(ByVal name As String, ByVal value As Object)
            Me.Name = name
            Me.Value = value
        End Sub

        Public ReadOnly Property Name As String
        Public ReadOnly Property Value As Object
    End Class

    Public Class Fields
        Private ReadOnly _owner As Recordset

        Friend Sub New(ByVal owner As Recordset)
            _owner = owner
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _owner.FieldNames.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Object) As Field
            Get
                Dim i As Integer
                If TypeOf index Is String Then
                    i = _owner.FieldNames.FindIndex(Function(n) String.Equals(n, CStr(index), StringComparison.OrdinalIgnoreCase))
                    If i < 0 Then Throw New IndexOutOfRangeException(CStr(index))
                Else
                    i = CInt(index)
                End If
                ' Reading a field at EOF gives Nothing in this stub, while ADO raises an error
                ' when there is no current record.
                Return New Field(_owner.FieldNames(i), If(_owner.EOF, Nothing, _owner.Rows(_owner.Position)(i)))
            End Get
        End Property
    End Class

    ''' <summary>Reads every row of the query on Open; the cursor then moves over them.</summary>
    Public Class Recordset
        Friend ReadOnly FieldNames As New List(Of String)
        Friend ReadOnly Rows As New List(Of Object())
        Friend Position As Integer

        Public ReadOnly Property Fields As Fields
            Get
                Return New Fields(Me)
            End Get
        End Property

        Public Sub Open(ByVal Source As String, ByVal ActiveConnection As Connection)
            FieldNames.Clear()
            Rows.Clear()
            Position = 0
            Using cmd As New SqliteCommand(Source, ActiveConnection.Inner)
                Using reader = cmd.ExecuteReader()
                    For i = 0 To reader.FieldCount - 1
                        FieldNames.Add(reader.GetName(i))
                    Next
                    While reader.Read()
                        Dim values(reader.FieldCount - 1) As Object
                        reader.GetValues(values)
                        Rows.Add(values)
                    End While
                End Using
            End Using
        End Sub

        Public ReadOnly Property EOF As Boolean
            Get
                Return Position >= Rows.Count
            End Get
        End Property

        Public Sub MoveNext()
            ' MoveNext at EOF does nothing here, while ADO raises an error.
            If Not EOF Then Position += 1
        End Sub

        Public Sub MoveFirst()
            Position = 0
        End Sub

        Public Sub Close()
            FieldNames.Clear()
            Rows.Clear()
            Position = 0
        End Sub
    End Class

    Public Class RecordsetClass
        Inherits Recordset
    End Class

End Namespace
