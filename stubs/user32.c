/* Stand-in for Windows' user32.dll, which this machine cannot have. It exports only the four
 * functions the forms declare: ReleaseCapture and SendMessageA (dragging a borderless window),
 * GetClassLong and SetClassLong (pifu's drop shadow). Each does nothing and returns 0, so a
 * window is not dragged and gets no shadow. Built as libuser32.so by src/LanneTix.vbproj. */

int SendMessageA(int hWnd, int wMsg, int wParam, int lParam) { return 0; }

int ReleaseCapture(void) { return 0; }

int GetClassLong(void *hwnd, int nIndex) { return 0; }

int SetClassLong(void *hwnd, int nIndex, int dwNewLong) { return 0; }
