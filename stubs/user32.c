/* Stand-in for Windows' user32: the shell's tray windows and the two calls the program makes on
   them, FindWindowEx and ShowWindow. Built into libuser32.so beside the exe, where Mono looks for
   Lib "user32". Each ShowWindow prints one line to stderr naming the window and its new state. */
#include <stdio.h>
#include <strings.h>

struct window { const char *cls; int parent; int state; };

/* Handle n is windows[n - 1]; 0 is the desktop. Every window starts shown normally (1). */
static struct window windows[] = {
    { "Shell_TrayWnd", 0, 1 },
    { "TrayNotifyWnd", 1, 1 },
    { "TrayClockWClass", 2, 1 },
};
#define COUNT ((int)(sizeof windows / sizeof windows[0]))

static const char *state_name(int cmd)
{
    switch (cmd) {
    case 0: return "hidden";
    case 2: case 6: case 7: return "minimized";
    case 3: return "maximized";
    default: return "shown";
    }
}

/* Searches the children of parent after the child `after`; a null class or title matches any. */
int FindWindowEx(int parent, int after, const char *cls, const char *title)
{
    for (int h = after + 1; h <= COUNT; h++) {
        struct window *w = &windows[h - 1];
        if (w->parent == parent && (!cls || strcasecmp(cls, w->cls) == 0) && (!title || !*title))
            return h;
    }
    return 0;
}

/* Returns whether the window was visible before the call. */
int ShowWindow(int hwnd, int cmd)
{
    if (hwnd < 1 || hwnd > COUNT) {
        fprintf(stderr, "user32: ShowWindow(%d, %d): no such window\n", hwnd, cmd);
        return 0;
    }
    struct window *w = &windows[hwnd - 1];
    int was_visible = w->state != 0;
    w->state = cmd;
    fprintf(stderr, "user32: ShowWindow %s %d -> %s\n", w->cls, cmd, state_name(cmd));
    return was_visible;
}
