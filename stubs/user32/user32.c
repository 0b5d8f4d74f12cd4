/* Stand-in for the four user32.dll functions that uniKode's MainForm declares, which are not
   to be had here. Built as libuser32.so beside uniKode.exe; each call hands on to the X server
   through libX11 and libXtst. */
#include <stdint.h>
#include <X11/Xlib.h>
#include <X11/keysym.h>
#include <X11/extensions/XTest.h>

#define KEYEVENTF_KEYUP 2
#define VK_CONTROL 0x11

static Display *display;

static Display *Connection(void)
{
    if (!display)
        display = XOpenDisplay(NULL);
    return display;
}

static int IgnoreError(Display *d, XErrorEvent *e)
{
    return 0;
}

/* Sends what is queued, and drops the errors of a window that has gone away meanwhile. */
static void Flush(Display *d)
{
    XErrorHandler prior = XSetErrorHandler(IgnoreError);
    XSync(d, False);
    XSetErrorHandler(prior);
}

int32_t GetForegroundWindow(void)
{
    Display *d = Connection();
    Window focus = None;
    int revert;
    if (!d)
        return 0;
    XGetInputFocus(d, &focus, &revert);
    return focus == None || focus == PointerRoot ? 0 : (int32_t)focus;
}

int32_t BringWindowToTop(int32_t hWnd)
{
    Display *d = Connection();
    if (!d || !hWnd)
        return 0;
    XRaiseWindow(d, (Window)hWnd);
    Flush(d);
    return 1;
}

int32_t SetForegroundWindow(int32_t hWnd)
{
    Display *d = Connection();
    if (!d || !hWnd)
        return 0;
    XSetInputFocus(d, (Window)hWnd, RevertToParent, CurrentTime);
    BringWindowToTop(hWnd);
    return 1;
}

void keybd_event(uint8_t bVk, uint8_t bScan, uint32_t dwFlags, uintptr_t dwExtraInfo)
{
    Display *d = Connection();
    KeySym sym;
    if (!d)
        return;
    if (bVk == VK_CONTROL)
        sym = XK_Control_L;
    else if (bVk >= 'A' && bVk <= 'Z')
        sym = XK_a + (bVk - 'A');
    else
        return;
    XTestFakeKeyEvent(d, XKeysymToKeycode(d, sym), !(dwFlags & KEYEVENTF_KEYUP), CurrentTime);
    Flush(d);
}
