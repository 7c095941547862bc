/*
 * Stand-in for the two functions of Windows' user32 that 360ControL declares (GetCursorPos,
 * mouse_event). Built as libuser32.so beside 360ControL.exe, where Mono finds it for
 * Lib "user32". The pointer is the X display's: GetCursorPos reads it, and mouse_event turns the
 * Win32 button flags into X button presses and releases through XTest (left 1, middle 2,
 * right 3), and MOUSEEVENTF_WHEEL into one press of button 4 (positive) or 5 (negative) per 120.
 */
#include <stdint.h>
#include <X11/Xlib.h>
#include <X11/extensions/XTest.h>

typedef struct { int32_t x, y; } POINT;

static Display *display(void)
{
    static Display *shown;
    if (!shown)
        shown = XOpenDisplay(NULL);
    return shown;
}

int32_t GetCursorPos(POINT *point)
{
    Display *d = display();
    Window root, child;
    int x, y, wx, wy;
    unsigned int mask;
    if (!d || !XQueryPointer(d, DefaultRootWindow(d), &root, &child, &x, &y, &wx, &wy, &mask))
        return 0;
    point->x = x;
    point->y = y;
    return 1;
}

static void button(Display *d, unsigned int number, int down)
{
    XTestFakeButtonEvent(d, number, down, CurrentTime);
}

void mouse_event(int32_t flags, int32_t dx, int32_t dy, int32_t buttons, int32_t extra)
{
    Display *d = display();
    if (!d)
        return;
    if (flags & 0x2) button(d, 1, True);
    if (flags & 0x4) button(d, 1, False);
    if (flags & 0x8) button(d, 3, True);
    if (flags & 0x10) button(d, 3, False);
    if (flags & 0x20) button(d, 2, True);
    if (flags & 0x40) button(d, 2, False);
    if (flags & 0x800) {
        unsigned int wheel = buttons > 0 ? 4 : 5;
        for (int32_t n = (buttons > 0 ? buttons : -buttons) / 120; n > 0; n--) {
            button(d, wheel, True);
            button(d, wheel, False);
        }
    }
    XFlush(d);
}
