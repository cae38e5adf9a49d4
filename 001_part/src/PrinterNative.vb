''' <summary>
''' Declares printer-related structures and Win32 calls. VersionNumber holds major, minor and
''' revision numbers, and PrinterRectangle holds four edge coordinates. EnumPrintersA writes printer
''' records into a caller-supplied byte array and reports the required size through pcbNeeded and
''' the record count through pcReturned. lstrcpyA copies from a raw string address, and lstrlen is
''' Private to this module.
''' </summary>
Module PrinterNative

    Public Structure VersionNumber
        Dim Major As Integer
        Dim Minor As Integer
        Dim Revision As Integer
    End Structure

    Public Structure PrinterRectangle
        Dim Left As Integer
        Dim Top As Integer
        Dim Right As Integer
        Dim Bottom As Integer
    End Structure


    Public Declare Function EnumPrintersA Lib "winspool.drv" (ByVal dwFlags As Integer, ByRef lpszName As String, ByVal dwLevel As Integer, ByVal lpPrinters As Byte(), ByVal cbBuf As Integer, ByRef pcbNeeded As Integer, ByRef pcReturned As Integer) As Integer
    Public Declare Function SendMessageA Lib "user32" (ByVal hWnd As Integer, ByVal Msg As Integer, ByVal wParam As Integer, ByRef lParam As Object) As Integer
    Public Declare Function lstrcpyA Lib "kernel32" (ByRef lpString1 As String, ByVal lpString2 As Integer) As Integer
    Private Declare Function lstrlen Lib "kernel32" Alias "lstrlenA" (ByVal lpString1 As Long) As Long

End Module
