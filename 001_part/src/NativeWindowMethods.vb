''' <summary>
''' Declares Win32 entry points from kernel32, Comctl32, user32 and gdi32 for setting the process
''' error mode, initializing common controls, locating child windows, changing a window-class value,
''' creating solid or bitmap-pattern brushes, deleting GDI objects and invalidating a window area
''' for repaint. Handles, colors and pointers all pass as 32-bit Integer values. FindWindowEx,
''' DeleteObject and SetClassLong are Private, so only code inside this module can call them.
''' </summary>
Module NativeWindowMethods
    Public Declare Function SetErrorMode Lib "kernel32" (ByVal wMode As Integer) As Integer
    Public Declare Sub InitCommonControls Lib "Comctl32" ()
    Private Declare Function FindWindowEx Lib "user32" Alias "FindWindowExA" (ByVal hWnd1 As Integer, ByVal hWnd2 As Integer, ByRef lpsz1 As String, ByRef lpsz2 As String) As Integer
    Private Declare Function DeleteObject Lib "gdi32" (ByVal hObject As Integer) As Integer
    Private Declare Function SetClassLong Lib "user32" Alias "SetClassLongA" (ByVal hwnd As Integer, ByVal nIndex As Integer, ByVal dwNewLong As Integer) As Integer
    Public Declare Function InvalidateRect Lib "user32" (ByVal hWnd As Integer, ByVal lpRect As Integer, ByVal bErase As Integer) As Integer
    Public Declare Function CreateSolidBrush Lib "gdi32" (ByVal crColor As Integer) As Integer
    Public Declare Function CreatePatternBrush Lib "gdi32" (ByVal hBitmap As Integer) As Integer
End Module
