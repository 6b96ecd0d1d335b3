/*
 * Stand-in for the few Windows DLL functions (kernel32, shell32, user32) the suite's Declares call:
 * DiskDefrag DiskApi.vb (GetDiskFreeSpaceA, GetDiskFreeSpaceExA), DiskDefrag ShellApi.vb (SHGetFileInfoA,
 * SHEmptyRecycleBinA, DestroyIcon) and BradeLor.VALDETIA SHELL32.vb (SHGetFileInfoA) and Functions.vb
 * (DestroyIcon, which Common.vb uses too). Built by gcc as libwinapi.so (winapi.targets); Mono's dllmap in
 * DiskDefrag.exe.config and BradeLor.VALDETIA.dll.config sends "kernel32"/"shell32.dll"/"user32.dll"
 * there, so the Declares stay as they are.
 *
 * GetDiskFreeSpaceA/ExA: statvfs on the given root (any folder works; NULL = current folder).
 *   GetDiskFreeSpaceA writes 32-bit counts (DWORD), GetDiskFreeSpaceExA 64-bit byte counts. Clusters are
 *   f_frsize blocks: bytes per sector 512, sectors per cluster f_frsize / 512; free clusters
 *   and free bytes for the caller are f_bavail, total free bytes f_bfree. 1 = done, 0 = failed.
 * SHGetFileInfoA: for an existing path, SHGFI_TYPENAME (0x400) gives "TXT File" from the
 *   extension as Windows does for unregistered types ("File" without one, "File folder" for a
 *   folder), SHGFI_DISPLAYNAME (0x200) the last part of the path, SHGFI_ICON (0x100) an icon
 *   (a plain page, or a folder; 16x16 with SHGFI_SMALLICON, else 32x32). The icon handle is
 *   what Mono's System.Drawing uses as an HICON: a libgdiplus image (GdipCreateHICONFromBitmap),
 *   made only when libgdiplus is already loaded in the process, else 0. cbFileInfo tells the
 *   layout: 352 = the 4-byte handle layout DiskDefrag declares (the handle is written only if it fits
 *   in 31 bits, else 0), 356 or more = the 64-bit SHFILEINFOA (BradeLor.VALDETIA). Returns 1, or 0 when the
 *   path does not exist or the size is neither.
 * DestroyIcon: frees an HICON, which here is a libgdiplus image (GdipDisposeImage); Mono's
 *   Icon.FromHandle and Bitmap.GetHicon copy the image, so icons made from the handle stay usable.
 *   1 = done, 0 = failed.
 * SHEmptyRecycleBinA: empties the user's trash, $HOME/.local/share/Trash/files and info (and
 *   its directorysizes cache), without following links; the root argument is ignored. Returns
 *   0 (S_OK), or E_FAIL when something could not be removed or HOME is not set.
 */
#define _GNU_SOURCE
#include <ctype.h>
#include <dlfcn.h>
#include <ftw.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/stat.h>
#include <sys/statvfs.h>
#include <unistd.h>

int32_t GetDiskFreeSpaceA(const char *root, uint32_t *sectors_per_cluster, uint32_t *bytes_per_sector,
                          uint32_t *free_clusters, uint32_t *total_clusters)
{
    struct statvfs v;
    if (statvfs(root ? root : ".", &v) != 0) return 0;
    uint64_t frsize = v.f_frsize ? v.f_frsize : v.f_bsize;
    uint32_t bps = frsize >= 512 && frsize % 512 == 0 ? 512 : (uint32_t)frsize;
    if (sectors_per_cluster) *sectors_per_cluster = (uint32_t)(frsize / bps);
    if (bytes_per_sector) *bytes_per_sector = bps;
    if (free_clusters) *free_clusters = (uint32_t)v.f_bavail;
    if (total_clusters) *total_clusters = (uint32_t)v.f_blocks;
    return 1;
}

int32_t GetDiskFreeSpaceExA(const char *root, int64_t *free_to_caller, int64_t *total_bytes,
                            int64_t *total_free_bytes)
{
    struct statvfs v;
    if (statvfs(root ? root : ".", &v) != 0) return 0;
    uint64_t frsize = v.f_frsize ? v.f_frsize : v.f_bsize;
    if (free_to_caller) *free_to_caller = (int64_t)(v.f_bavail * frsize);
    if (total_bytes) *total_bytes = (int64_t)(v.f_blocks * frsize);
    if (total_free_bytes) *total_free_bytes = (int64_t)(v.f_bfree * frsize);
    return 1;
}

/* libgdiplus, looked up at run time in the process that already uses it. */
typedef int (*bitmap_from_scan0_fn)(int, int, int, int, void *, void **);
typedef int (*set_pixel_fn)(void *, int, int, uint32_t);
typedef int (*hicon_from_bitmap_fn)(void *, void **);
typedef int (*dispose_image_fn)(void *);

/* libgdiplus as the process has already loaded it, or NULL. */
static void *gdiplus(void)
{
    void *lib = dlopen("libgdiplus.so.0", RTLD_LAZY | RTLD_NOLOAD);
    return lib ? lib : dlopen("libgdiplus.so", RTLD_LAZY | RTLD_NOLOAD);
}

int32_t DestroyIcon(void *icon)
{
    void *lib = gdiplus();
    dispose_image_fn dispose = lib ? (dispose_image_fn)dlsym(lib, "GdipDisposeImage") : NULL;
    return icon && dispose && dispose(icon) == 0;
}

/* Draws a page (or a folder) into a new libgdiplus bitmap and returns it as an HICON, or NULL. */
static void *make_icon(int size, int folder)
{
    void *lib = gdiplus();
    if (!lib) return NULL;
    bitmap_from_scan0_fn create = (bitmap_from_scan0_fn)dlsym(lib, "GdipCreateBitmapFromScan0");
    set_pixel_fn set_pixel = (set_pixel_fn)dlsym(lib, "GdipBitmapSetPixel");
    hicon_from_bitmap_fn to_hicon = (hicon_from_bitmap_fn)dlsym(lib, "GdipCreateHICONFromBitmap");
    dispose_image_fn dispose = (dispose_image_fn)dlsym(lib, "GdipDisposeImage");
    void *bmp = NULL, *icon = NULL;
    if (!create || !set_pixel || !to_hicon || !dispose) return NULL;
    if (create(size, size, 0, 0x26200A /* PixelFormat32bppARGB */, NULL, &bmp) != 0 || !bmp) return NULL;
    int s = size / 16; /* 1 or 2 pixels per unit */
    for (int y = 0; y < size; y++)
        for (int x = 0; x < size; x++) {
            int u = x / s, w = y / s;
            uint32_t c = 0; /* transparent */
            if (folder) {
                if ((w >= 4 && w <= 13 && u >= 1 && u <= 14) || (w == 3 && u >= 1 && u <= 6))
                    c = (w == 3 || w == 4 || w == 13 || u == 1 || u == 14) ? 0xFF9C7A1Cu : 0xFFF2CB4Cu;
            } else if (u >= 3 && u <= 12 && w >= 1 && w <= 14) {
                c = (u == 3 || u == 12 || w == 1 || w == 14) ? 0xFF7F7F7Fu : 0xFFFFFFFFu;
                if (!(u == 3 || u == 12 || w == 1 || w == 14) && u >= 5 && u <= 10 && w % 2 == 0 && w >= 4 && w <= 12)
                    c = 0xFFB0B0B0u; /* text lines */
            }
            set_pixel(bmp, x, y, c);
        }
    if (to_hicon(bmp, &icon) != 0) icon = NULL;
    dispose(bmp);
    return icon;
}

#define SHGFI_ICON 0x100
#define SHGFI_DISPLAYNAME 0x200
#define SHGFI_TYPENAME 0x400
#define SHGFI_SMALLICON 0x1

uintptr_t SHGetFileInfoA(const char *path, uint32_t attributes, unsigned char *psfi, uint32_t cb, uint32_t flags)
{
    (void)attributes;
    struct stat st;
    int narrow = cb == 352; /* hIcon As Integer (DiskDefrag) */
    if (!path || !psfi || (!narrow && cb < 356) || stat(path, &st) != 0) return 0;
    size_t name_at = narrow ? 12 : 16, type_at = name_at + 260;
    int folder = S_ISDIR(st.st_mode);
    const char *base = strrchr(path, '/');
    base = base && base[1] ? base + 1 : path;

    if (flags & SHGFI_DISPLAYNAME) snprintf((char *)psfi + name_at, 260, "%s", base);
    if (flags & SHGFI_TYPENAME) {
        char *type = (char *)psfi + type_at;
        const char *dot = strrchr(base, '.');
        if (folder) snprintf(type, 80, "File folder");
        else if (!dot || !dot[1]) snprintf(type, 80, "File");
        else {
            char ext[72];
            size_t i = 0;
            for (dot++; *dot && i < sizeof ext - 1; dot++) ext[i++] = (char)toupper((unsigned char)*dot);
            ext[i] = 0;
            snprintf(type, 80, "%s File", ext);
        }
    }
    if (flags & SHGFI_ICON) {
        void *icon = make_icon(flags & SHGFI_SMALLICON ? 16 : 32, folder);
        if (narrow) {
            int32_t h = 0;
            if ((uintptr_t)icon <= INT32_MAX) h = (int32_t)(uintptr_t)icon;
            else {
                dispose_image_fn dispose = (dispose_image_fn)dlsym(RTLD_DEFAULT, "GdipDisposeImage");
                if (dispose) dispose(icon);
            }
            memcpy(psfi, &h, 4);
            memset(psfi + 4, 0, 4);
        } else {
            memcpy(psfi, &icon, sizeof icon);
            memset(psfi + 8, 0, 4);
        }
    }
    return 1;
}

static int trash_failed;

static int remove_entry(const char *path, const struct stat *st, int type, struct FTW *f)
{
    (void)st; (void)type;
    if (f->level > 0 && remove(path) != 0) trash_failed = 1;
    return 0;
}

int32_t SHEmptyRecycleBinA(int32_t hwnd, const char *root, int32_t flags)
{
    (void)hwnd; (void)root; (void)flags;
    const char *home = getenv("HOME");
    char dir[4096];
    struct stat st;
    if (!home || !*home) return (int32_t)0x80004005; /* E_FAIL */
    trash_failed = 0;
    const char *parts[] = { "files", "info" };
    for (int i = 0; i < 2; i++) {
        snprintf(dir, sizeof dir, "%s/.local/share/Trash/%s", home, parts[i]);
        if (lstat(dir, &st) == 0 && S_ISDIR(st.st_mode) && nftw(dir, remove_entry, 32, FTW_DEPTH | FTW_PHYS) != 0)
            trash_failed = 1;
    }
    snprintf(dir, sizeof dir, "%s/.local/share/Trash/directorysizes", home);
    if (unlink(dir) != 0 && lstat(dir, &st) == 0) trash_failed = 1;
    return trash_failed ? (int32_t)0x80004005 : 0;
}
