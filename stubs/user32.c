/* Stand-in for the Windows user32.dll: only GetSystemMetrics, the member KZL2 calls (kzmain Declare).
   Indexes 0 (SM_CXSCREEN) and 1 (SM_CYSCREEN) answer the X display's screen width and height;
   any other index, or no display, answers 0. */
#include <X11/Xlib.h>

int GetSystemMetrics(int nIndex)
{
    Display *dpy;
    int value = 0;

    if (nIndex != 0 && nIndex != 1)
        return 0;
    dpy = XOpenDisplay(NULL);
    if (dpy == NULL)
        return 0;
    if (nIndex == 0)
        value = DisplayWidth(dpy, DefaultScreen(dpy));
    else
        value = DisplayHeight(dpy, DefaultScreen(dpy));
    XCloseDisplay(dpy);
    return value;
}
