/* Stand-in for Windows' user32.dll, which this machine lacks: Mono loads it as libuser32.so for
 * Form1's `Declare ... Lib "user32"`. It holds the one member that Form1 declares. */
#include <stdint.h>
#include <X11/Xlib.h>
#include <X11/keysym.h>

#define VK_F1 0x70
#define VK_F24 0x87

/* Nonzero while the key of this virtual-key code (F1 to F24) is down on the X display, whichever
 * window has the focus; 0 for any other code, or with no display. */
int32_t GetAsyncKeyState(int32_t vkey)
{
    static Display *display;
    char keys[32];
    KeyCode code;

    if (vkey < VK_F1 || vkey > VK_F24)
        return 0;
    if (!display && !(display = XOpenDisplay(NULL)))
        return 0;
    code = XKeysymToKeycode(display, XK_F1 + (KeySym)(vkey - VK_F1));
    XQueryKeymap(display, keys);
    return code && (keys[code / 8] & (1 << (code % 8))) ? 0x8000 : 0;
}
