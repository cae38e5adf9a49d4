' Stand-in for the DAO (Data Access Objects) type library, which is COM and cannot be had here.
' Only the members that the record classes call; ComBootstrap activates the engine through COM, and
' there is no COM here, so nothing implements them.
''' <summary>
''' The DAO members the record classes call: DBEngine, which ComBootstrap activates, opens a
''' Database, whose OpenRecordset gives the Recordset that takes one new record.
''' </summary>
Namespace DAO
    Public Interface DBEngine
        Inherits _DBEngine
    End Interface

    Public Interface _DBEngine
        Function OpenDatabase(ByVal Name As Object, ByVal Options As Object, ByVal [ReadOnly] As Object, ByVal Connect As Object) As Database
    End Interface

    Public Interface Database
        Function OpenRecordset(ByVal Name As Object, ByVal Type As Object, ByVal Options As Object, ByVal LockEdit As Object) As Recordset
        Sub Close()
    End Interface

    Public Interface Recordset
        Sub AddNew()
        ReadOnly Property Fields(ByVal Name As Object) As Object
        Sub Update(ByVal UpdateType As Integer, ByVal Force As Boolean)
        Sub Close()
    End Interface
End Namespace
