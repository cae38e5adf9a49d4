' Declares Pdh.Dll functions for reading performance counters. The usual order is: PdhOpenQuery
' returns a query handle through its ByRef argument, PdhVbAddCounter binds a counter path to that
' query and returns a counter handle, PdhCollectQueryData samples every counter in the query, and
' PdhVbGetDoubleCounterValue reads one value along with its status. PdhCloseQuery ends the
' sequence. Counter paths come from building a list for a machine and then fetching entries by
' index. The names ending in 2 are aliases bound to the same two exports as the unsuffixed
' declarations. PdhVbGetCounterPathElements splits a path into machine, object, instance,
' parent-instance and counter names, using dwLen as the buffer length.
Partial Module PdhNative
    Public Declare Function PdhVbCreateCounterPathList Lib "Pdh.Dll" (ByVal DataSource As Integer, ByRef MachineName As String) As Integer
    Public Declare Function PdhVbGetCounterPathFromList Lib "Pdh.Dll" (ByVal DataSource As Integer, ByRef Buffer As String, ByVal index As Integer) As Integer
    Public Declare Function PdhVbGetOneCounterPath Lib "Pdh.Dll" (ByRef ObjectName As String, ByVal CounterNum As Integer, ByVal InstanceNum As Integer, ByRef Buffer As String) As Integer
    Public Declare Function PdhVbCreateCounterPathList2 Lib "Pdh.Dll" Alias "PdhVbCreateCounterPathList" (ByVal DataSource As Integer, ByRef MachineName As String) As Integer
    Public Declare Function PdhVbGetCounterPathFromList2 Lib "Pdh.Dll" Alias "PdhVbGetCounterPathFromList" (ByVal DataSource As Integer, ByRef Buffer As String, ByVal index As Integer) As Integer
    Public Declare Function PdhOpenQuery Lib "Pdh.Dll" (ByVal DataSource As Integer, ByVal UserDataEquals0 As Integer, ByRef QueryHandle As Integer) As PDH_STATUS_ENUM
    Public Declare Function PdhCloseQuery Lib "Pdh.Dll" (ByVal QueryHandle As Integer) As PDH_STATUS_ENUM
    Public Declare Function PdhVbAddCounter Lib "Pdh.Dll" (ByVal QueryHandle As Integer, ByRef CounterPath As String, ByRef CounterHandle As Integer) As PDH_STATUS_ENUM
    Public Declare Function PdhCollectQueryData Lib "Pdh.Dll" (ByVal QueryHandle As Integer) As PDH_STATUS_ENUM
    Public Declare Function PdhVbIsGoodStatus Lib "Pdh.Dll" (ByVal StatusCode As Integer) As Integer
    Public Declare Function PdhVbGetDoubleCounterValue Lib "Pdh.Dll" (ByVal CounterHandle As Integer, ByRef CounterStatus As Integer) As Double
    Public Declare Function PdhVbGetCounterPathElements Lib "Pdh.Dll" (ByRef CounterPath As String, ByRef szMachineName As String, ByRef szObjectName As String, ByRef szInstanceName As String, ByRef szParentInstance As String, ByRef szCounterName As String, ByVal dwLen As Integer) As Integer


End Module
