''' <summary>
''' The COM application class that ComBootstrap activates; callers use it as an IObjectFactory.
''' </summary>
Friend Interface ComApplication
    Inherits IObjectFactory
End Interface

Friend Interface IObjectFactory
    Function CreateObject(ByVal Name As Object, ByVal Options As Object, ByVal ReadOnlyMode As Object, ByVal Connect As Object) As IQueryProvider
End Interface

Friend Interface IQueryProvider
    Function Open(ByVal Name As Object, ByVal Type As Object, ByVal Options As Object, ByVal LockEdit As Object) As IDisplayControl
    Sub Release()
End Interface

Friend Interface IDisplayControl
    Sub Activate()
    ReadOnly Property Parent(ByVal Name As Object) As Object
    Sub ActivateWithOptions(ByVal Options As Integer, ByVal Force As Boolean)
    Sub Minimize()
End Interface
