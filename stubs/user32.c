/*
 * Stand-in for the Windows libraries user32 and kernel32, which this machine lacks: the window
 * calls that ALICE declares, done for real on the windows of the X display through Xlib and XTest.
 * Built as libuser32.so and libkernel32.so, the names Mono looks for.
 */
#include <string.h>
#include <unistd.h>
#include <X11/Xlib.h>
#include <X11/Xatom.h>
#include <X11/Xutil.h>
#include <X11/keysym.h>
#include <X11/extensions/XTest.h>

static Display *display(void)
{
    static Display *shown;
    if (!shown)
        shown = XOpenDisplay(NULL);
    return shown;
}

static int has_caption(Display *d, Window w, const char *caption)
{
    char *name = NULL;
    int same = XFetchName(d, w, &name) && strcmp(name, caption) == 0;
    XFree(name);
    Atom type;
    int format;
    unsigned long count, left;
    unsigned char *utf8 = NULL;
    if (!same && XGetWindowProperty(d, w, XInternAtom(d, "_NET_WM_NAME", False), 0, 1024, False,
                                    XInternAtom(d, "UTF8_STRING", False), &type, &format, &count,
                                    &left, &utf8) == Success && utf8)
        same = strcmp((char *)utf8, caption) == 0;
    XFree(utf8);
    return same;
}

static int has_class(Display *d, Window w, const char *class_name)
{
    XClassHint hint = {NULL, NULL};
    int same = XGetClassHint(d, w, &hint) &&
               (strcmp(hint.res_name, class_name) == 0 || strcmp(hint.res_class, class_name) == 0);
    XFree(hint.res_name);
    XFree(hint.res_class);
    return same;
}

/* The topmost top-level window whose class (WM_CLASS name or class) and caption match; a null
 * argument matches any. 0 when there is none. */
int FindWindowA(const char *class_name, const char *caption)
{
    Display *d = display();
    Window root, parent, *children, found = 0;
    unsigned int count;
    if (!XQueryTree(d, DefaultRootWindow(d), &root, &parent, &children, &count))
        return 0;
    while (count-- > 0 && !found)
        if ((!class_name || has_class(d, children[count], class_name)) &&
            (!caption || has_caption(d, children[count], caption)))
            found = children[count];
    XFree(children);
    return (int)found;
}

/* Moves and resizes the window; after -1 (topmost) or 0 (top) raises it, and flag 0x40 shows it.
 * With no window manager, topmost is only the stacking order. */
int SetWindowPos(int hwnd, int after, int x, int y, int cx, int cy, unsigned int flags)
{
    Display *d = display();
    if (!hwnd)
        return 0;
    XMoveResizeWindow(d, hwnd, x, y, cx, cy);
    if (flags & 0x40)
        XMapWindow(d, hwnd);
    if (after == -1 || after == 0)
        XRaiseWindow(d, hwnd);
    XSync(d, False);
    return 1;
}

/* 0 hides the window; any other command shows and raises it. */
int ShowWindow(int hwnd, int command)
{
    Display *d = display();
    if (!hwnd)
        return 0;
    if (command == 0)
        XUnmapWindow(d, hwnd);
    else
        XMapRaised(d, hwnd);
    XSync(d, False);
    return 1;
}

/* A real key press, or its release with flag 0x2, for the virtual keys ALICE sends. */
void keybd_event(unsigned char key, unsigned char scan, int flags, int extra)
{
    Display *d = display();
    KeySym sym = key == 0x26 ? XK_Up : key == 0x28 ? XK_Down : key == 0x09 ? XK_Tab : NoSymbol;
    XTestFakeKeyEvent(d, XKeysymToKeycode(d, sym), !(flags & 0x2), CurrentTime);
    XSync(d, False);
}

void Sleep(unsigned int milliseconds)
{
    usleep(milliseconds * 1000);
}
