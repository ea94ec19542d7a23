/* Stand-in for Windows' Gdi32.dll, which Mono lacks: CreateRoundRectRgn for FrmBasketMatrix.
 * Mono's Region.FromHrgn takes a libgdiplus region, so the rounded rectangle is built as one,
 * with libgdiplus's own path and region calls. GDI+ must already be started (any Bitmap or
 * Form starts it). Built as libGdi32.so beside BelviLia.exe. */
#include <dlfcn.h>
#include <stddef.h>

typedef void *GpPath;
typedef void *GpRegion;

GpRegion CreateRoundRectRgn(int left, int top, int right, int bottom, int width, int height)
{
    void *gdiplus = dlopen("libgdiplus.so.0", RTLD_LAZY);
    if (!gdiplus)
        return NULL;
    int (*create_path)(int, GpPath *) = dlsym(gdiplus, "GdipCreatePath");
    int (*add_arc)(GpPath, float, float, float, float, float, float) = dlsym(gdiplus, "GdipAddPathArc");
    int (*close_figure)(GpPath) = dlsym(gdiplus, "GdipClosePathFigure");
    int (*create_region)(GpPath, GpRegion *) = dlsym(gdiplus, "GdipCreateRegionPath");
    int (*delete_path)(GpPath) = dlsym(gdiplus, "GdipDeletePath");
    GpPath path = NULL;
    GpRegion region = NULL;
    float w = width, h = height;

    create_path(0, &path);
    add_arc(path, left, top, w, h, 180, 90);
    add_arc(path, right - w, top, w, h, 270, 90);
    add_arc(path, right - w, bottom - h, w, h, 0, 90);
    add_arc(path, left, bottom - h, w, h, 90, 90);
    close_figure(path);
    create_region(path, &region);
    delete_path(path);
    return region;
}
