/* Stand-in for the one function of Windows' user32 that vcd2 calls: GetAsyncKeyState, polled by
 * fmain for F5 and M. There is no user32 under Mono; this reads the X server's keyboard state and
 * reports a key as down (0x8000, else 0) while it is held, for the letters and F1 to F12. */
#include <X11/Xlib.h>
#include <X11/keysym.h>

static Display *display;

int GetAsyncKeyState(int vkey)
{
    KeySym sym;
    KeyCode code;
    char keys[32];

    if (vkey >= 'A' && vkey <= 'Z')
        sym = XK_a + (vkey - 'A');
    else if (vkey >= 0x70 && vkey <= 0x7B)
        sym = XK_F1 + (vkey - 0x70);
    else
        return 0;
    if (display == NULL && (display = XOpenDisplay(NULL)) == NULL)
        return 0;
    code = XKeysymToKeycode(display, sym);
    XQueryKeymap(display, keys);
    return code != 0 && (keys[code / 8] & (1 << (code % 8))) ? 0x8000 : 0;
}
