Imports System.Runtime.InteropServices.Marshal

Friend Module ComBootstrap

    ''' <summary>
    ''' Created once on first use of this module and shared afterward.
    ''' </summary>
    Friend ApplicationFactory As ComApplication = CType(Activator.CreateInstance(GetTypeFromCLSID(New Guid(StringTable.GetString(-1176817440)))), ComApplication)

End Module
