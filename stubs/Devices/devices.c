/* Stand-in for the salon's Windows device DLLs (MSPOS_USB.dll cash drawer, winspool.Drv raw receipt printer, avicap32.dll webcam): what is sent lands in files under $SQLCE_DRIVE_C/Devices. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <stdint.h>
#include <time.h>

/* The folder standing for drive C: (as the SQL Server Compact stand-in), then Devices/<name>. */
static FILE *device_file(const char *name)
{
    char path[4096], dir[4096];
    const char *c = getenv("SQLCE_DRIVE_C");
    if (c && *c) snprintf(dir, sizeof dir, "%s/Devices", c);
    else snprintf(dir, sizeof dir, "%s/C/Devices", getenv("HOME") ? getenv("HOME") : ".");
    snprintf(path, sizeof path, "mkdir -p '%s'", dir);
    if (system(path) != 0) return NULL;
    snprintf(path, sizeof path, "%s/%s", dir, name);
    return fopen(path, "ab");
}

static void stamp(FILE *f, const char *what)
{
    char when[64];
    time_t now = time(NULL);
    strftime(when, sizeof when, "%Y-%m-%d %H:%M:%S", localtime(&now));
    fprintf(f, "%s %s\n", when, what);
}

/* MSPOS_USB.dll: one drawer; opening it is a line in cash-drawer.log. */
int64_t GetDrawerHandle(unsigned char drawer) { return (int64_t)drawer + 1; }
int ReleaseDrawerHandle(int64_t handle) { (void)handle; return 0; }
int OpenDrawer(int64_t handle)
{
    FILE *f = device_file("cash-drawer.log");
    if (!f) return 1;
    char what[64];
    snprintf(what, sizeof what, "drawer %lld opened", (long long)handle - 1);
    stamp(f, what);
    fclose(f);
    return 0;
}

/* winspool.Drv: each document is appended to receipt-printer.txt after a header line. */
typedef struct { FILE *f; char name[256]; } printer;

int OpenPrinterA(const char *name, void **handle, void *defaults)
{
    (void)defaults;
    printer *p = calloc(1, sizeof *p);
    if (!p) return 0;
    snprintf(p->name, sizeof p->name, "%s", name ? name : "");
    *handle = p;
    return 1;
}

typedef struct { const char *doc; const char *output; const char *type; } docinfo;

int StartDocPrinterA(void *handle, int level, docinfo *di)
{
    (void)level;
    printer *p = handle;
    p->f = device_file("receipt-printer.txt");
    if (!p->f) return 0;
    char what[512];
    snprintf(what, sizeof what, "printer \"%s\" document \"%s\"", p->name, di && di->doc ? di->doc : "");
    stamp(p->f, what);
    return 1;
}

int StartPagePrinter(void *handle) { return handle != NULL; }

int WritePrinter(void *handle, const void *bytes, int count, int *written)
{
    printer *p = handle;
    *written = 0;
    if (!p || !p->f) return 0;
    *written = (int)fwrite(bytes, 1, (size_t)count, p->f);
    return *written == count;
}

int EndPagePrinter(void *handle) { return handle != NULL; }

int EndDocPrinter(void *handle)
{
    printer *p = handle;
    if (!p || !p->f) return 0;
    fputs("\n", p->f);
    fclose(p->f);
    p->f = NULL;
    return 1;
}

int ClosePrinter(void *handle) { free(handle); return 1; }

/* avicap32.dll: no capture device is present. */
int capGetDriverDescriptionA(short driver, char *name, int name_len, char *version, int version_len)
{
    (void)driver; (void)name; (void)name_len; (void)version; (void)version_len;
    return 0;
}

int capCreateCaptureWindowA(const char *title, int style, int x, int y, int w, int h, int parent, int id)
{
    (void)title; (void)style; (void)x; (void)y; (void)w; (void)h; (void)parent; (void)id;
    return 0;
}
