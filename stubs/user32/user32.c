/* Stand-in for Windows' user32.dll under Mono (mapped by a dllmap in QuaveNix.exe.config).
 * Only the two functions MainForm's full screen calls: GetSystemMetrics answers the X display's
 * width (0, SM_CXSCREEN) and height (1, SM_CYSCREEN); SetWindowPos does nothing and succeeds. */
#include <X11/Xlib.h>

int GetSystemMetrics(int which)
{
    Display *d = XOpenDisplay(NULL);
    int value = 0;
    if (d == NULL)
        return 0;
    if (which == 0)
        value = DisplayWidth(d, DefaultScreen(d));
    else if (which == 1)
        value = DisplayHeight(d, DefaultScreen(d));
    XCloseDisplay(d);
    return value;
}

int SetWindowPos(void *hWnd, void *hWndInsertAfter, int x, int y, int cx, int cy, int flags)
{
    return 1;
}
