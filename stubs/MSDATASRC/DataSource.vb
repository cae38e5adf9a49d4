' Stand-in for the MSDATASRC type library (COM data-source binding), which cannot be had here.
' The program uses DataSource only as a parameter and return type.
Namespace MSDATASRC
    Public Interface DataSource
    End Interface
End Namespace
