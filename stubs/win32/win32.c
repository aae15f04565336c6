/* Stand-in for the few user32/gdi32 calls of PerPixelAlphaForm (Win32.vb), for Mono on Linux where
 * Windows has no user32.dll or gdi32.dll. Not Windows itself: device contexts are small records
 * that remember the object selected into them, and UpdateLayeredWindow draws nothing (the splash
 * stays an ordinary borderless window). Built into libwin32.so next to the exe by the start
 * command; UniversalConfigTool.exe.config maps user32.dll and gdi32.dll to it. */
#include <stdlib.h>

typedef struct { void *selected; } DC;
static DC screen;

void *GetDC(void *hwnd) { return &screen; }
int ReleaseDC(void *hwnd, void *hdc) { return hdc == &screen; }
void *CreateCompatibleDC(void *hdc) { return calloc(1, sizeof(DC)); }
int DeleteDC(void *hdc) { if (hdc != &screen) free(hdc); return hdc != NULL; }
int DeleteObject(void *obj) { return obj != NULL; }
int UpdateLayeredWindow(void *hwnd, void *dst, void *pt, void *size, void *src, void *srcpt,
                        int key, void *blend, int flags) { return hwnd != NULL; }

void *SelectObject(void *hdc, void *obj)
{
    DC *dc = hdc;
    void *old = dc->selected;
    dc->selected = obj;
    return old;
}
