/* Stand-in for Windows' user32.dll, built as libuser32.so for Ethaba under Mono.
 * It does the real work on the X display named by $DISPLAY: SetCursorPos warps the
 * pointer, GetCursorPos reads it and mouse_event presses and releases buttons through
 * the XTest extension. Only the three functions that Ethaba declares are here. */
#include <stdint.h>
#include <X11/Xlib.h>
#include <X11/extensions/XTest.h>

typedef struct { int32_t x, y; } POINT;

static Display *display(void)
{
    static Display *dpy;
    if (!dpy)
        dpy = XOpenDisplay(NULL);
    return dpy;
}

int64_t SetCursorPos(int32_t x, int32_t y)
{
    Display *dpy = display();
    if (!dpy)
        return 0;
    XWarpPointer(dpy, None, DefaultRootWindow(dpy), 0, 0, 0, 0, x, y);
    XSync(dpy, False);
    return 1;
}

int64_t GetCursorPos(POINT *point)
{
    Display *dpy = display();
    Window root, child;
    int x, y, wx, wy;
    unsigned int mask;
    if (!dpy || !XQueryPointer(dpy, DefaultRootWindow(dpy), &root, &child, &x, &y, &wx, &wy, &mask))
        return 0;
    point->x = x;
    point->y = y;
    return 1;
}

/* MOUSEEVENTF flags: 2/4 left down/up, 8/16 right down/up, 32/64 middle down/up.
 * X numbers the buttons 1 left, 2 middle, 3 right. */
void mouse_event(uint32_t flags, uint32_t dx, uint32_t dy, uint32_t data, uintptr_t extra)
{
    static const struct { uint32_t flag; unsigned int button; Bool press; } events[] = {
        {2, 1, True}, {4, 1, False}, {8, 3, True}, {16, 3, False}, {32, 2, True}, {64, 2, False}};
    Display *dpy = display();
    unsigned int i;
    if (!dpy)
        return;
    for (i = 0; i < sizeof events / sizeof events[0]; i++)
        if (flags & events[i].flag)
            XTestFakeButtonEvent(dpy, events[i].button, events[i].press, CurrentTime);
    XSync(dpy, False);
}
