/* Stands in for Windows' Gdi32.dll, which can't be had here: only SetStretchBltMode and
 * StretchDIBits, the two functions PictureBoxPlus calls. The build makes it into libGdi32.so, which
 * Mono finds beside App.dll for DllImport("Gdi32.dll"). It draws through libgdiplus, Mono's GDI+,
 * whose Graphics.GetHdc hands out the Graphics object itself as the HDC and refuses to draw on it
 * until the DC is released. It reads what PictureBoxPlus passes: bottom-up DIBs of 1, 4, 8, 24 or
 * 32 bits, with an RGB palette (DIB_RGB_COLORS), copied as SRCCOPY. */
#include <stdint.h>
#include <stdlib.h>

typedef struct {
    uint32_t biSize;
    int32_t biWidth, biHeight;
    uint16_t biPlanes, biBitCount;
    uint32_t biCompression, biSizeImage;
    int32_t biXPelsPerMeter, biYPelsPerMeter;
    uint32_t biClrUsed, biClrImportant;
} BITMAPINFOHEADER;

/* libgdiplus's flat API; 0 is Ok. */
int GdipGetDC(void *graphics, void **hdc);
int GdipReleaseDC(void *graphics, void *hdc);
int GdipGetInterpolationMode(void *graphics, int *mode);
int GdipSetInterpolationMode(void *graphics, int mode);
int GdipCreateBitmapFromScan0(int width, int height, int stride, int format, uint8_t *scan0, void **bitmap);
int GdipDrawImageRectRect(void *graphics, void *image, float dstx, float dsty, float dstwidth, float dstheight,
                          float srcx, float srcy, float srcwidth, float srcheight, int srcUnit,
                          void *imageAttributes, void *callback, void *callbackData);
int GdipDisposeImage(void *image);

#define HALFTONE 4
#define PixelFormat32bppARGB 0x0026200A
#define UnitPixel 2
#define InterpolationModeNearestNeighbor 5
#define InterpolationModeHighQualityBilinear 6

/* Windows keeps the mode per DC; PictureBoxPlus sets it before every StretchDIBits, so one will do.
 * It starts as BLACKONWHITE, a new DC's mode. */
static int stretch_mode = 1;

int SetStretchBltMode(void *hdc, int mode)
{
    int previous = stretch_mode;
    stretch_mode = mode;
    return previous;
}

static int clamp(int value, int last)
{
    return value < 0 ? 0 : value > last ? last : value;
}

/* Returns the number of scan lines copied, 0 when nothing is drawn. */
int StretchDIBits(void *hdc, int xDest, int yDest, int destWidth, int destHeight,
                  int xSrc, int ySrc, int srcWidth, int srcHeight,
                  const uint8_t *bits, const BITMAPINFOHEADER *info, int usage, int rop)
{
    if (!bits || !info || srcWidth <= 0 || srcHeight <= 0) return 0;
    int bpp = info->biBitCount, width = info->biWidth, height = info->biHeight;
    if (bpp != 1 && bpp != 4 && bpp != 8 && bpp != 24 && bpp != 32) return 0;
    const uint8_t *palette = (const uint8_t *)info + info->biSize;
    int stride = (width * bpp + 31) / 32 * 4;

    /* ySrc counts up from the DIB's last row: top is the source's first row counted from the top.
     * Only the part of the source inside the image is drawn. */
    int top = height - (ySrc + srcHeight);
    int x0 = xSrc < 0 ? 0 : xSrc, y0 = top < 0 ? 0 : top;
    int x1 = xSrc + srcWidth > width ? width : xSrc + srcWidth;
    int y1 = top + srcHeight > height ? height : top + srcHeight;
    if (x1 <= x0 || y1 <= y0) return 0;
    int w = x1 - x0, h = y1 - y0;

    /* A top-down 32-bit copy of that part: libgdiplus draws nothing from bottom-up rows given with
     * a negative stride. It has a border of one pixel, the image's next one or the edge's own, for
     * the stretch to blend with instead of fading to transparent. */
    int pw = w + 2, ph = h + 2;
    uint32_t *pixels = malloc((size_t)pw * ph * 4);
    if (!pixels) return 0;
    for (int y = 0; y < ph; y++) {
        int j = clamp(y0 - 1 + y, height - 1);
        const uint8_t *row = bits + (size_t)(height - 1 - j) * stride;
        for (int x = 0; x < pw; x++) {
            int i = clamp(x0 - 1 + x, width - 1);
            const uint8_t *bgr;
            if (bpp == 24) bgr = row + i * 3;
            else if (bpp == 32) bgr = row + i * 4;
            else bgr = palette + 4 * ((row[i * bpp / 8] >> (8 - bpp - i * bpp % 8)) & ((1 << bpp) - 1));
            pixels[(size_t)y * pw + x] = 0xFF000000u | (uint32_t)bgr[2] << 16 | (uint32_t)bgr[1] << 8 | bgr[0];
        }
    }

    /* The caller still holds the DC: it is released to draw, then handed out again. */
    void *graphics = hdc, *bitmap = NULL;
    int mode, copied = 0;
    if (GdipReleaseDC(graphics, hdc) == 0) {
        if (GdipCreateBitmapFromScan0(pw, ph, pw * 4, PixelFormat32bppARGB, (uint8_t *)pixels, &bitmap) == 0) {
            float sx = (float)destWidth / srcWidth, sy = (float)destHeight / srcHeight;
            GdipGetInterpolationMode(graphics, &mode);
            GdipSetInterpolationMode(graphics, stretch_mode == HALFTONE ? InterpolationModeHighQualityBilinear
                                                                         : InterpolationModeNearestNeighbor);
            if (GdipDrawImageRectRect(graphics, bitmap, xDest + (x0 - xSrc) * sx, yDest + (y0 - top) * sy,
                                      w * sx, h * sy, 1, 1, w, h, UnitPixel, NULL, NULL, NULL) == 0)
                copied = h;
            GdipSetInterpolationMode(graphics, mode);
            GdipDisposeImage(bitmap);
        }
        GdipGetDC(graphics, &hdc);
    }
    free(pixels);
    return copied;
}
