Imports System.Runtime.InteropServices

''' <summary>
''' The Win32 SERVICE_STATUS layout that QueryServiceStatus fills.
''' </summary>
<StructLayout(LayoutKind.Sequential)>
Friend Structure ServiceStatus
    Public dwServiceType As Integer
    Public dwCurrentState As Integer
    Public dwControlsAccepted As Integer
    Public dwWin32ExitCode As Integer
    Public dwServiceSpecificExitCode As Integer
    Public dwCheckPoint As Integer
    Public dwWaitHint As Integer
End Structure
