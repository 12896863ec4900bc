/* Stand-in for Windows' user32.dll, for running uniKode off Windows (Linux, Mono).
 * Only the four calls that MainForm declares, with the native widths it declares them with:
 * Integer (%) is 32-bit, IntPtr is pointer-sized. There is no other window system to drive here, so
 * the foreground window is just the last handle handed in, and keystrokes are written to stderr.
 * Built by uniKode.vbproj into libuser32.so beside uniKode.exe, where Mono looks first. */
#include <stdint.h>
#include <stdio.h>

static int foreground = 0;

int GetForegroundWindow(void)
{
    return foreground;
}

int SetForegroundWindow(int hWnd)
{
    foreground = hWnd;
    fprintf(stderr, "user32: SetForegroundWindow %d\n", hWnd);
    return 1;
}

int BringWindowToTop(int hWnd)
{
    foreground = hWnd;
    fprintf(stderr, "user32: BringWindowToTop %d\n", hWnd);
    return 1;
}

void keybd_event(unsigned char bVk, unsigned char bScan, unsigned int dwFlags, uintptr_t dwExtraInfo)
{
    fprintf(stderr, "user32: keybd_event %02X %s\n", bVk, (dwFlags & 2) ? "up" : "down");
}
