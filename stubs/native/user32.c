/*
 * Stand-in for Windows' user32.dll: only ValidateRect and InvalidateRect, which the program
 * declares (ListViewExporter, NativeWindowMethods). Built as libuser32.so beside App.exe, where
 * Mono looks for "user32". Windows Forms under Mono paints by itself, so both do nothing and
 * report success.
 */
int ValidateRect(void *hwnd, const void *rect) { (void)hwnd; (void)rect; return 1; }
int InvalidateRect(void *hwnd, const void *rect, int erase) { (void)hwnd; (void)rect; (void)erase; return 1; }
