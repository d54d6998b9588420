/* Stand-in for Windows' user32.dll, which Mono doesn't have: built as libuser32.so beside the
 * program, where Mono looks for it. It holds the six functions the program calls. Each writes one
 * line with its name and arguments to stderr and answers as Windows does for the handle it is
 * given. There are no windows to handle here (Mono's Process.MainWindowHandle is always 0), so a
 * zero handle fails as on Windows and any other handle is taken as a window that exists. */
#include <stdint.h>
#include <stdio.h>

typedef void *HWND;

intptr_t SetParent(HWND child, HWND parent)
{
    fprintf(stderr, "user32: SetParent(%p, %p)\n", child, parent);
    /* the previous parent: the desktop for a top-level window, 0 when the call fails */
    return child ? 0x10010 : 0;
}

int ShowWindow(HWND hwnd, int cmd)
{
    fprintf(stderr, "user32: ShowWindow(%p, %d)\n", hwnd, cmd);
    /* non-zero when the window was visible before; 0 for no window */
    return hwnd ? 1 : 0;
}

int SetForegroundWindow(HWND hwnd)
{
    fprintf(stderr, "user32: SetForegroundWindow(%p)\n", hwnd);
    return hwnd ? 1 : 0;
}

/* MAPVK_VK_TO_VSC (0): the set 1 scan codes of the keys the program sends */
unsigned int MapVirtualKey(unsigned int code, unsigned int type)
{
    unsigned int scan = 0;
    if (type == 0) {
        switch (code) {
        case 0x10: case 0xA0: scan = 0x2A; break; /* Shift, left Shift */
        case 0xA1: scan = 0x36; break;            /* right Shift */
        case 0x11: case 0xA2: case 0xA3: scan = 0x1D; break; /* Ctrl, left and right Ctrl */
        case 0x12: case 0xA4: case 0xA5: scan = 0x38; break; /* Alt, left and right Alt */
        default:
            if (code >= 0x70 && code <= 0x79) scan = 0x3B + (code - 0x70); /* F1 to F10 */
        }
    }
    fprintf(stderr, "user32: MapVirtualKey(0x%X, %u) = 0x%X\n", code, type, scan);
    return scan;
}

void keybd_event(unsigned char vk, unsigned char scan, unsigned int flags, uintptr_t extra)
{
    fprintf(stderr, "user32: keybd_event(0x%X, 0x%X, 0x%X, %lu) %s\n", vk, scan, flags,
            (unsigned long)extra, (flags & 0x2) ? "up" : "down");
}

int SetWindowPos(HWND hwnd, HWND after, int x, int y, int cx, int cy, unsigned int flags)
{
    fprintf(stderr, "user32: SetWindowPos(%p, %p, %d, %d, %d, %d, 0x%X)\n", hwnd, after, x, y, cx, cy, flags);
    return hwnd ? 1 : 0;
}
