/* Stand-in for gdi32.dll, which Mono on Linux lacks (its own gdi32 map leads to libgdiplus, which
   has none of these): the desktop's device context reports a normal ("small fonts", 96 dpi) system
   font, keeps its mapping mode, and BitBlt copies nothing. */
#include <string.h>

typedef struct {
    int tmHeight, tmAscent, tmDescent, tmInternalLeading, tmExternalLeading, tmAveCharWidth,
        tmMaxCharWidth, tmWeight, tmOverhang, tmDigitizedAspectX, tmDigitizedAspectY;
    unsigned char tmFirstChar, tmLastChar, tmDefaultChar, tmBreakChar, tmItalic, tmUnderlined,
        tmStruckOut, tmPitchAndFamily, tmCharSet;
} TEXTMETRICA;

static int map_mode = 1; /* MM_TEXT */

int GetTextMetricsA(int hdc, TEXTMETRICA *tm)
{
    static const TEXTMETRICA normal = {16, 13, 3, 3, 0, 7, 14, 400, 0, 96, 96, 0x20, 0xFF, 0x1F, 0x20, 0, 0, 0, 0x22, 0};
    if (hdc != 1 || !tm) return 0;
    memcpy(tm, &normal, sizeof normal);
    return 1;
}

int SetMapMode(int hdc, int mode)
{
    int old = map_mode;
    if (hdc != 1) return 0;
    map_mode = mode;
    return old;
}

int BitBlt(void *dest, int x, int y, int w, int h, void *src, int sx, int sy, int rop) { return 0; }
