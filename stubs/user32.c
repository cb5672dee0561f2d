/* Stand-in for the two user32.dll calls that drag the borderless forms (ReleaseCapture and
 * SendMessage), built as libuser32.so, which Mono loads for "user32.dll". Under Mono on X11 a
 * form's Handle is an X window; the window manager's move loop is done here with Xlib. */
#include <X11/Xlib.h>
#include <unistd.h>

#define WM_SYSCOMMAND 0x112
#define SC_MOVE 0xF010

int ReleaseCapture(void)
{
    Display *display = XOpenDisplay(NULL);
    if (display) {
        XUngrabPointer(display, CurrentTime);
        XCloseDisplay(display);
    }
    return 1;
}

/* The window that holds window: its ancestor that is a child of the root. */
static Window top_level(Display *display, Window window)
{
    Window root, parent, *children;
    unsigned int count;
    while (XQueryTree(display, window, &root, &parent, &children, &count)) {
        if (children)
            XFree(children);
        if (parent == root)
            break;
        window = parent;
    }
    return window;
}

/* Moves the top-level window with the pointer until the left button is released. */
static void move_loop(Display *display, Window window)
{
    Window root, child;
    int x, y, start_x, start_y, win_x, win_y;
    unsigned int mask;
    XWindowAttributes attributes;

    window = top_level(display, window);
    XGetWindowAttributes(display, window, &attributes);
    XQueryPointer(display, window, &root, &child, &start_x, &start_y, &win_x, &win_y, &mask);
    for (;;) {
        XQueryPointer(display, window, &root, &child, &x, &y, &win_x, &win_y, &mask);
        XMoveWindow(display, window, attributes.x + x - start_x, attributes.y + y - start_y);
        XFlush(display);
        if (!(mask & Button1Mask))
            break;
        usleep(10000);
    }
}

long SendMessage(long hWnd, int wMsg, int wParam, int lParam)
{
    if (wMsg == WM_SYSCOMMAND && (wParam & ~0xF) == SC_MOVE) {
        Display *display = XOpenDisplay(NULL);
        if (display) {
            move_loop(display, (Window)hWnd);
            XCloseDisplay(display);
        }
    }
    return 0;
}
