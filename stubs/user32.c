/* Stand-in for the Windows user32.dll, which Mono has no Windows for here. It holds only
   GetWindow, which the restarter calls, and answers it from the X server: a window handle of
   Mono's Windows Forms is an X window id. GW_HWNDFIRST gives the first window beside the given
   one, GW_HWNDNEXT the one after it; a window that is gone, or the last one, gives 0. */
#include <X11/Xlib.h>

#define GW_HWNDFIRST 0
#define GW_HWNDNEXT 2

static int IgnoreError(Display *display, XErrorEvent *error)
{
    return 0;
}

int GetWindow(int hwnd, int wCmd)
{
    static Display *display = NULL;
    Window root, parent, *siblings = NULL;
    unsigned int count = 0, i;
    int result = 0;

    if (display == NULL) {
        display = XOpenDisplay(NULL);
        if (display == NULL)
            return 0;
        XSetErrorHandler(IgnoreError);
    }
    if (hwnd == 0 || !XQueryTree(display, (Window)hwnd, &root, &parent, &siblings, &count))
        return 0;
    if (siblings != NULL)
        XFree(siblings);
    if (!XQueryTree(display, parent, &root, &parent, &siblings, &count))
        return 0;
    for (i = 0; i < count; i++) {
        if (wCmd == GW_HWNDFIRST) {
            result = (int)siblings[0];
            break;
        }
        if (wCmd == GW_HWNDNEXT && siblings[i] == (Window)hwnd && i + 1 < count) {
            result = (int)siblings[i + 1];
            break;
        }
    }
    if (siblings != NULL)
        XFree(siblings);
    return result;
}
