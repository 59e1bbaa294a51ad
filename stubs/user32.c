/* Stand-in for Windows' user32: Module1's two entry points, doing nothing. */
int ReleaseCapture(void) { return 1; }
int SendMessageA(int hwnd, int msg, int wParam, int *lParam) { return 0; }
