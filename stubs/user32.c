/* Stand-in for Windows' User32.dll, built as libUser32.so: GetAsyncKeyState(vkey) answers 0x8000
   while that key is down, read from the X server's keymap. VK 13 (Return) is the key the program
   asks for; other keys read as up. */
#include <X11/Xlib.h>
#include <X11/keysym.h>

static Display *display;

int GetAsyncKeyState(int vkey)
{
    char keys[32];
    KeyCode code;
    if (vkey != 13)
        return 0;
    if (!display && !(display = XOpenDisplay(NULL)))
        return 0;
    XQueryKeymap(display, keys);
    code = XKeysymToKeycode(display, XK_Return);
    return (keys[code / 8] >> (code % 8)) & 1 ? 0x8000 : 0;
}
