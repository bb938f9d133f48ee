/* Stand-in for the Windows library user32.dll, for 007_TankFight's FightForm under Mono on Linux
 * (built as libuser32.so into that program's output folder). GetKeyState(vk) reads the real
 * keyboard state of the X display named by DISPLAY: a virtual key (arrows, letters, digits) is
 * mapped to its X keysym, and a key held down gives what Windows gives, 0xFF80 (its high bits
 * set), else 0. */
#include <X11/Xlib.h>
#include <X11/keysym.h>

static Display *display;

static KeySym keysym_of(int vk)
{
    switch (vk) {
    case 0x25: return XK_Left;
    case 0x26: return XK_Up;
    case 0x27: return XK_Right;
    case 0x28: return XK_Down;
    }
    if (vk >= 'A' && vk <= 'Z')
        return XK_a + (vk - 'A');
    if (vk >= '0' && vk <= '9')
        return XK_0 + (vk - '0');
    return NoSymbol;
}

short GetKeyState(int vk)
{
    char keys[32];
    KeySym sym = keysym_of(vk);
    KeyCode code;

    if (display == NULL)
        display = XOpenDisplay(NULL);
    if (display == NULL || sym == NoSymbol)
        return 0;
    code = XKeysymToKeycode(display, sym);
    if (code == 0)
        return 0;
    XQueryKeymap(display, keys);
    return (keys[code / 8] & (1 << (code % 8))) ? (short)0xFF80 : 0;
}
