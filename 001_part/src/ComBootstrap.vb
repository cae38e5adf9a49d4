' Holds one shared DAO engine, created through COM from a class ID.
Imports System.Runtime.InteropServices.Marshal

Friend Module ComBootstrap

    Friend DBEngine As DAO.DBEngine = CType(Activator.CreateInstance(GetTypeFromCLSID(New Guid(StringTable.GetString(-1176817440)))), DAO.DBEngine)

End Module
