/* Stand-in for user32.dll's GetAsyncKeyState, which Mono cannot call on Linux. Built as
   libuser32.so beside the exe, where Mono loads it for "user32.dll". It reads the X server's
   keyboard state and answers only for the function keys F1 to F12. */
#include <X11/Xlib.h>
#include <X11/keysym.h>

short GetAsyncKeyState(int vKey)
{
    static Display *display;
    char keys[32];
    KeyCode code;

    if (vKey < 0x70 || vKey > 0x7B) /* Keys.F1 to Keys.F12 */
        return 0;
    if (!display && !(display = XOpenDisplay(NULL)))
        return 0;
    code = XKeysymToKeycode(display, XK_F1 + (vKey - 0x70));
    XQueryKeymap(display, keys);
    return (keys[code / 8] & (1 << (code % 8))) ? (short)0x8000 : 0;
}
