/* Stand-in for user32.dll's keybd_event (Windows), loaded by Mono as libuser32.so beside the exe:
   sends the key down, or up when dwFlags holds KEYEVENTF_KEYUP, through the X server's XTEST
   extension. Only the two keys the program sends, VK_TAB and VK_SHIFT, are mapped. */
#include <X11/Xlib.h>
#include <X11/keysym.h>
#include <X11/extensions/XTest.h>

#define KEYEVENTF_KEYUP 0x2
#define VK_TAB 0x09
#define VK_SHIFT 0x10

void keybd_event(unsigned char bVk, unsigned char bScan, int dwFlags, int dwExtraInfo)
{
    static Display *display;
    KeySym key = bVk == VK_TAB ? XK_Tab : bVk == VK_SHIFT ? XK_Shift_L : NoSymbol;
    if (key == NoSymbol || (!display && !(display = XOpenDisplay(NULL))))
        return;
    XTestFakeKeyEvent(display, XKeysymToKeycode(display, key), !(dwFlags & KEYEVENTF_KEYUP), CurrentTime);
    XFlush(display);
}
