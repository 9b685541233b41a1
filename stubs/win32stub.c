/* Stand-in for the Windows DLLs that CGUIHelpers calls (uxtheme.dll and USER32.DLL), which
 * Linux lacks. IKSDTMGUIInterface.dll.config maps both to this library under Mono. It keeps the
 * window theme and the status and progress bar colours per window handle; status bars have parts
 * of one fixed width. */
#include <stdint.h>
#include <stdlib.h>

#define SB_SETBKCOLOR 0x2001 /* also PBM_SETBKCOLOR */
#define PBM_SETBARCOLOR 0x409
#define SB_GETBORDERS 0x407
#define SB_GETRECT 0x40A
#define CLR_DEFAULT ((int)0xFF000000)
#define PART_WIDTH 100
#define BAR_HEIGHT 20
#define BORDER 2
#define THEME ((void *)1)

struct window { void *hwnd; int unthemed; int bkcolor; int barcolor; struct window *next; };
static struct window *windows;

static struct window *find(void *hwnd)
{
    struct window *w;
    for (w = windows; w; w = w->next)
        if (w->hwnd == hwnd)
            return w;
    w = calloc(1, sizeof *w);
    w->hwnd = hwnd;
    w->bkcolor = w->barcolor = CLR_DEFAULT;
    w->next = windows;
    return windows = w;
}

int SetWindowTheme(void *hwnd, const uint16_t *subApp, const uint16_t *idList)
{
    find(hwnd)->unthemed = subApp && idList && !*subApp && !*idList;
    return 0;
}

void *GetWindowTheme(void *hwnd)
{
    return find(hwnd)->unthemed ? NULL : THEME;
}

static int swap(int *color, int value)
{
    int old = *color;
    *color = value;
    return old;
}

int SendMessage(void *hwnd, int msg, int wParam, void *lParam)
{
    int *out = lParam;
    switch (msg) {
    case SB_GETRECT:
        out[0] = wParam * PART_WIDTH;
        out[1] = 0;
        out[2] = (wParam + 1) * PART_WIDTH;
        out[3] = BAR_HEIGHT;
        return 1;
    case SB_GETBORDERS:
        out[0] = out[1] = out[2] = BORDER;
        return 1;
    case SB_SETBKCOLOR:
        return swap(&find(hwnd)->bkcolor, (int)(intptr_t)lParam);
    case PBM_SETBARCOLOR:
        return swap(&find(hwnd)->barcolor, (int)(intptr_t)lParam);
    }
    return 0;
}
