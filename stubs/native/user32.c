/* Stand-in for user32.dll, which Mono on Linux lacks: the window calls the suite declares, with
   plain answers. There is one desktop with one device context, no other window is ever found, no
   key is down, forms have no system menu and there is no WinHelp. */

int GetDesktopWindow(void) { return 1; }
int GetWindowDC(int hwnd) { return hwnd ? 1 : 0; }
int ReleaseDC(int hwnd, int hdc) { return hdc == 1; }
long FindWindowA(const char *cls, const char *title) { return 0; }
int GetForegroundWindow(void) { return 0; }
long ShowWindow(int hwnd, int cmd) { return 0; }
int SetForegroundWindow(int hwnd) { return 0; }
int SendMessageA(int hwnd, int msg, int wparam, void *lparam) { return 0; }
short GetAsyncKeyState(int key) { return 0; }
void *GetSystemMenu(void *hwnd, int revert) { return 0; }
int GetMenuItemCount(void *hmenu) { return -1; }
int RemoveMenu(void *hmenu, int pos, int flags) { return 0; }
int DrawMenuBar(void *hwnd) { return 0; }
int WinHelpA(void *hwnd, const char *file, int cmd, void *data) { return 0; }
