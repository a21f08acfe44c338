/* Stand-in for Windows' user32, built as libuser32.so: these machines have no Windows shell.
   It holds the three windows that modTelteVex looks for (the taskbar, its Start button and the
   desktop), with only the members that modTelteVex declares, plus IsWindowVisible for the tests.
   Each change of a window's visibility is printed as one line on standard error. */
#include <stdio.h>
#include <string.h>
#include <strings.h>

#define SWP_SHOWWINDOW 0x40
#define SWP_HIDEWINDOW 0x80

static struct window { int parent; const char *cls, *caption; int visible; } windows[] = {
    {0, 0, 0, 0},                            /* handle 0: no window */
    {0, "Shell_TrayWnd", "", 1},             /* handle 1: the taskbar */
    {1, "Button", "Start", 1},               /* handle 2: the Start button */
    {0, "Progman", "Program Manager", 1},    /* handle 3: the desktop */
};
#define COUNT ((int)(sizeof windows / sizeof windows[0]))

int FindWindowExA(int parent, int after, const char *cls, const char *caption)
{
    for (int h = after + 1; h < COUNT; h++)
        if (windows[h].parent == parent && (!cls || !strcasecmp(cls, windows[h].cls))
            && (!caption || !strcmp(caption, windows[h].caption)))
            return h;
    return 0;
}

int FindWindowA(const char *cls, const char *caption)
{
    return FindWindowExA(0, 0, cls, caption);
}

static int show(int hwnd, int visible)
{
    if (hwnd <= 0 || hwnd >= COUNT)
        return 0;
    int was = windows[hwnd].visible;
    windows[hwnd].visible = visible;
    fprintf(stderr, "user32 stand-in: %s %s\n", windows[hwnd].cls, visible ? "shown" : "hidden");
    return was;
}

int ShowWindow(int hwnd, int nCmdShow)
{
    return show(hwnd, nCmdShow != 0);
}

int SetWindowPos(int hwnd, int after, int x, int y, int cx, int cy, int flags)
{
    if (flags & (SWP_SHOWWINDOW | SWP_HIDEWINDOW))
        show(hwnd, (flags & SWP_SHOWWINDOW) != 0);
    return hwnd > 0 && hwnd < COUNT;
}

int IsWindowVisible(int hwnd)
{
    return hwnd > 0 && hwnd < COUNT && windows[hwnd].visible;
}
