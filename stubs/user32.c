/* Stand-in for Windows' user32, which Mono does not have: only the two members that the
 * title-bar drag (lblTitulo_MouseDown) calls. Mono looks for "user32.DLL" as libuser32.DLL.so
 * on LD_LIBRARY_PATH, so it is built under that name. SendMessage with WM_SYSCOMMAND and the
 * move-by-title-bar command runs the move loop with Xlib, as Windows does, until button 1 is
 * released; ReleaseCapture has nothing to release, since the loop reads the pointer whatever
 * holds it. */
#include <X11/Xlib.h>
#include <unistd.h>

#define WM_SYSCOMMAND 0x112
#define SC_DRAGMOVE 0xF012

int ReleaseCapture(void)
{
    return 1;
}

/* The window that the window manager places: the ancestor carrying WM_STATE, or else the
 * child of the root. */
static Window top_level(Display *dpy, Window w)
{
    Atom wm_state = XInternAtom(dpy, "WM_STATE", False);
    Window root, parent, *children;
    unsigned int count;
    Atom type;
    int format;
    unsigned long items, after;
    unsigned char *data;

    for (;;) {
        type = None;
        if (XGetWindowProperty(dpy, w, wm_state, 0, 0, False, AnyPropertyType, &type, &format,
                               &items, &after, &data) == Success && data)
            XFree(data);
        if (type != None || !XQueryTree(dpy, w, &root, &parent, &children, &count))
            return w;
        if (children)
            XFree(children);
        if (parent == root)
            return w;
        w = parent;
    }
}

long SendMessage(void *hWnd, int wMsg, int wParam, int lParam)
{
    Display *dpy;
    Window top, root, child;
    int x, y, start_x, start_y, root_x, root_y, last_x, last_y, win_x, win_y;
    unsigned int mask;

    if (wMsg != WM_SYSCOMMAND || wParam != SC_DRAGMOVE || !(dpy = XOpenDisplay(NULL)))
        return 0;
    top = top_level(dpy, (Window)hWnd);
    XTranslateCoordinates(dpy, top, DefaultRootWindow(dpy), 0, 0, &x, &y, &child);
    XQueryPointer(dpy, top, &root, &child, &start_x, &start_y, &win_x, &win_y, &mask);
    last_x = start_x;
    last_y = start_y;
    while (XQueryPointer(dpy, top, &root, &child, &root_x, &root_y, &win_x, &win_y, &mask)
           && (mask & Button1Mask)) {
        if (root_x != last_x || root_y != last_y) {
            XMoveWindow(dpy, top, x + root_x - start_x, y + root_y - start_y);
            XFlush(dpy);
            last_x = root_x;
            last_y = root_y;
        }
        usleep(10000);
    }
    XCloseDisplay(dpy);
    return 0;
}
