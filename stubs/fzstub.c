/*
 * fzstub.c - a stand-in for the controller's core.
 *
 * The controller's measurement core (FZ-VBSupport.dll, FZ-SharedData.dll, ParallelAPI.dll and the
 * OS calls GetModuleFileName, SetLocalTime and GetLocalTime of kernel32.dll / CoreDLL.dll) is a
 * device with its own camera and renderer; it is not rebuilt here.  This plain C library takes its
 * place under Mono so that the screens can run: Mono dllmap entries map all five DLL names onto it
 * (see build.sh).  It measures nothing and draws nothing into image windows; it keeps the
 * controller's state (scene groups, scenes, units, unit data, figures, system and profile data,
 * status values, the clock as an offset from the system's) and answers the calls the screens make.
 * The device it reports is read from the state (lines "caminfo <camera> <kind> <value>" and
 * "sysinfo <kind> <value>"); without them one mono 640x480 camera and a controller with the STEP
 * input (FPGA version 200), every other camera and system information 0.
 *
 * A fresh controller (no state file) has its I/O modules fitted: system data IoModule ioIdent0/1/2
 * hold the parallel, serial and Ethernet modules ParallelIo, SerialNormal and UdpNormal.
 *
 * State file: fzstub-state.txt beside this library (the build folder, also GetCoreRAPath).  Every
 * change is saved at once and every call reloads the file when another process changed it, so
 * FZ-PanDA, FZ-Main and the setup programs they start see the same data.  Execute runs the managed
 * program with mono and waits for it.
 *
 * Strings: DllImport (CharSet.Unicode) arguments and every StringBuilder buffer are UTF-16
 * (uint16_t); VB "Declare Unicode" ByVal String arguments arrive as UTF-8 under Mono.
 * OpenTextData is reached both ways and tells them apart.  0 means success.
 *
 * Events are window messages posted (Measure, ChangeScene) or sent (serial/parallel commands)
 * through Mono's own System.Windows.Forms.XplatUI, reached through the Mono embedding API, to the
 * windows registered with AddEventWindow in this process.
 *
 * Serial commands and parallel inputs a PLC would send: write lines to fzstub-input.txt in the
 * build folder.  A thread polls it (every 100 ms, in a process that has a serial/parallel window):
 *     SERIAL <command> [<argument> ...]     -> WM_COPYDATA to the SerialCommand window
 *     PARALLEL <bit pattern>                -> message WM_USER+8 (sent as WM_APP+8) to the ParallelCommand window
 * Each line's result is appended to fzstub-reply.txt as "<line> -> <result>"; SendString output
 * goes there too.
 *
 * Judgement rule of this stand-in (Measure, ReMeasure0, ReMeasure1), computed over the units of
 * the current scene from their data:
 *   - every pair of numeric unit data "lower<Name>" / "upper<Name>" is a judgement condition; the
 *     measured value of <Name> is the unit's data "<Name>" when it has one (a result someone wrote),
 *     otherwise the middle of the range;
 *   - a unit is NG (-1) when any of its values lies outside its [lower, upper] range (so an empty
 *     range, lower > upper, is always NG), OK (1) when it has conditions and all pass, and has no
 *     result (0) when it has no condition;
 *   - the total judge is NG (-1) when any unit is NG, else OK (1).
 * Each measurement also sets the measure time (ms it took, at least 1) and, by the image-logging
 * condition ("PanDA" "ImageLogging": 0 none, 1 NG only, 2 all), logs its image: a blank BMP in
 * FZData/RAMDisk counted in the image log (up to IMAGE_LOG_MAX), which GetImageLogFile names.
 *
 * Some unit-data idents are commands to the core (display items, areas, test measurement, saving,
 * sampling, the date code table kept per index and saved/loaded as CSV, a pixel's colour), and some
 * are values it works out from the unit's figures (the model registered with figure 0,
 * ModelExistState; the kind of the region, CheckCircle and checkMeasurementType): block Q. at the
 * end says what each does.
 */

#define _GNU_SOURCE
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <ctype.h>
#include <errno.h>
#include <dlfcn.h>
#include <dirent.h>
#include <fcntl.h>
#include <locale.h>
#include <pthread.h>
#include <signal.h>
#include <time.h>
#include <unistd.h>
#include <sys/file.h>
#include <sys/mman.h>
#include <sys/stat.h>
#include <sys/types.h>
#include <sys/wait.h>

#define EXPORT __attribute__((visibility("default")))

#define NGROUP 4
#define NSCENE 32
#define IMAGE_LOG_MAX 100
#define BUF 256                         /* every StringBuilder the callers pass holds 256 */
#define STATE_FILE "fzstub-state.txt"
#define LOCK_FILE "fzstub-state.lock"
#define INPUT_FILE "fzstub-input.txt"
#define REPLY_FILE "fzstub-reply.txt"

/* window messages of 056 SharedData.vb */
#define WM_COPYDATA 0x4A
#define WM_USER 0x400
/* Mono's Windows Forms uses WM_USER+n itself (mouse enter, Control.Invoke), so the core's WM_USER+n
   events go out as WM_APP+n; 056's WndProcHooker hands them to the callbacks as WM_USER+n */
#define WM_APP 0x8000
enum { EV_MEASUREINIT, EV_MEASUREPROC, EV_MEASUREOUT, EV_MEASUREDISP, EV_SCENECHANGE,
       EV_ERRORPROC, EV_SERIALCOMMAND, EV_PARALLELCOMMAND };
static const int ev_msg[8] = { WM_APP + 1, WM_APP + 2, WM_APP + 3, WM_APP + 4, WM_APP + 5,
                               WM_APP + 6, WM_COPYDATA, WM_APP + 8 };

/* ------------------------------------------------------------------------------------------ */
/* strings                                                                                      */

static char *xstrdup(const char *s) { return strdup(s ? s : ""); }
static void set_str(char **dst, const char *s) { char *n = xstrdup(s); free(*dst); *dst = n; }

/* UTF-16 (NUL-terminated) to a malloc'd UTF-8 string; NULL gives "" */
static char *u16to8(const uint16_t *s)
{
    size_t n = 0, cap = 16, i;
    char *o = malloc(cap);
    if (!s) { o[0] = 0; return o; }
    for (i = 0; s[i]; i++) {
        uint32_t c = s[i];
        if (c >= 0xD800 && c < 0xDC00 && s[i + 1] >= 0xDC00 && s[i + 1] < 0xE000) {
            c = 0x10000 + ((c - 0xD800) << 10) + (s[i + 1] - 0xDC00);
            i++;
        }
        if (n + 5 > cap) { cap *= 2; o = realloc(o, cap); }
        if (c < 0x80) o[n++] = (char)c;
        else if (c < 0x800) { o[n++] = 0xC0 | (c >> 6); o[n++] = 0x80 | (c & 63); }
        else if (c < 0x10000) { o[n++] = 0xE0 | (c >> 12); o[n++] = 0x80 | ((c >> 6) & 63); o[n++] = 0x80 | (c & 63); }
        else { o[n++] = 0xF0 | (c >> 18); o[n++] = 0x80 | ((c >> 12) & 63); o[n++] = 0x80 | ((c >> 6) & 63); o[n++] = 0x80 | (c & 63); }
    }
    o[n] = 0;
    return o;
}

/* UTF-8 to UTF-16 into out (max units including the NUL); returns units written without NUL */
static size_t u8to16(const char *s, uint16_t *out, size_t max)
{
    size_t n = 0;
    const unsigned char *p = (const unsigned char *)(s ? s : "");
    if (!out || max == 0) return 0;
    while (*p && n + 1 < max) {
        uint32_t c = *p++;
        if (c >= 0xF0 && p[0] && p[1] && p[2]) { c = ((c & 7) << 18) | ((p[0] & 63) << 12) | ((p[1] & 63) << 6) | (p[2] & 63); p += 3; }
        else if (c >= 0xE0 && p[0] && p[1]) { c = ((c & 15) << 12) | ((p[0] & 63) << 6) | (p[1] & 63); p += 2; }
        else if (c >= 0xC0 && p[0]) { c = ((c & 31) << 6) | (p[0] & 63); p += 1; }
        if (c >= 0x10000) {
            if (n + 2 >= max) break;
            c -= 0x10000;
            out[n++] = 0xD800 | (c >> 10);
            out[n++] = 0xDC00 | (c & 0x3FF);
        } else out[n++] = (uint16_t)c;
    }
    out[n] = 0;
    return n;
}

static void put16(uint16_t *buf, const char *s) { if (buf) u8to16(s, buf, BUF); }

static int valid_utf8(const unsigned char *p)
{
    while (*p) {
        int k = *p < 0x80 ? 0 : (*p & 0xE0) == 0xC0 ? 1 : (*p & 0xF0) == 0xE0 ? 2 : (*p & 0xF8) == 0xF0 ? 3 : -1;
        if (k < 0) return 0;
        p++;
        while (k--) { if ((*p & 0xC0) != 0x80) return 0; p++; }
    }
    return 1;
}

/* A string that comes either as UTF-16 (DllImport) or as UTF-8 (VB Declare): an ASCII first
   character followed by a zero byte, or bytes that are no valid UTF-8, mean UTF-16. */
static char *either_to8(const void *v)
{
    const unsigned char *b = v;
    if (!b || !b[0]) return xstrdup("");
    if (!b[1] || !valid_utf8(b)) return u16to8(v);
    return xstrdup((const char *)b);
}

/* interned UTF-16 copies: returned pointers stay valid for the life of the process */
typedef struct Intern { struct Intern *next; char *key; uint16_t *w; } Intern;
static Intern *intern_tab[1024];
static pthread_mutex_t intern_mu = PTHREAD_MUTEX_INITIALIZER;

static const uint16_t *intern16(const char *s)
{
    unsigned h = 5381;
    const unsigned char *p;
    Intern *e;
    s = s ? s : "";
    for (p = (const unsigned char *)s; *p; p++) h = h * 33 + *p;
    h &= 1023;
    pthread_mutex_lock(&intern_mu);
    for (e = intern_tab[h]; e; e = e->next)
        if (!strcmp(e->key, s)) break;
    if (!e) {
        size_t len = strlen(s) + 1;
        e = malloc(sizeof *e);
        e->key = xstrdup(s);
        e->w = malloc(len * 2 * sizeof(uint16_t));
        u8to16(s, e->w, len * 2);
        e->next = intern_tab[h];
        intern_tab[h] = e;
    }
    pthread_mutex_unlock(&intern_mu);
    return e->w;
}

static int starts_ci(const char *s, const char *prefix) { return !strncasecmp(s, prefix, strlen(prefix)); }

/* numbers are written and read in the C locale whatever the process locale is */
static locale_t c_locale(void)
{
    static locale_t loc;
    if (!loc) loc = newlocale(LC_ALL_MASK, "C", (locale_t)0);
    return loc;
}
static void fmt_num(char *out, size_t n, double v)
{
    locale_t old = uselocale(c_locale());
    snprintf(out, n, "%.15g", v);
    if (strtod(out, NULL) != v) snprintf(out, n, "%.17g", v);
    uselocale(old);
}
static double parse_num(const char *s, int *ok)
{
    char *end;
    double v;
    locale_t old = uselocale(c_locale());
    while (s && isspace((unsigned char)*s)) s++;
    v = s ? strtod(s, &end) : 0;
    if (ok) *ok = s && end != s;
    uselocale(old);
    return (s && end != s) ? v : 0;
}

/* ------------------------------------------------------------------------------------------ */
/* paths                                                                                        */

static char bin_dir[4096];              /* the folder of this library, ending in '/' */

static const char *bin_path(const char *name, char *out, size_t n)
{
    snprintf(out, n, "%s%s", bin_dir, name);
    return out;
}

static void init_bin_dir(void)
{
    Dl_info info;
    char real[4096], *slash;
    if (bin_dir[0]) return;
    if (dladdr((void *)init_bin_dir, &info) && info.dli_fname && realpath(info.dli_fname, real)) {
        slash = strrchr(real, '/');
        if (slash) slash[1] = 0;
        snprintf(bin_dir, sizeof bin_dir, "%s", real);
    } else
        snprintf(bin_dir, sizeof bin_dir, "./");
}

/* A Windows-style path from the screens: backslashes become slashes and each existing part is
   looked up ignoring case (a name in the code may differ in case from the file). */
static char *resolve_path(const char *in)
{
    char *p = xstrdup(in), *out, *q, *part, *save = NULL;
    size_t cap;
    for (q = p; *q; q++) if (*q == '\\') *q = '/';
    cap = strlen(p) + 4096;
    out = malloc(cap);
    if (p[0] == '/') strcpy(out, "");
    else if (!getcwd(out, cap - 2)) strcpy(out, ".");
    for (part = strtok_r(p, "/", &save); part; part = strtok_r(NULL, "/", &save)) {
        size_t len = strlen(out);
        struct stat st;
        snprintf(out + len, cap - len, "/%s", part);
        if (stat(out, &st) != 0) {
            DIR *d;
            struct dirent *de;
            out[len] = 0;
            d = opendir(len ? out : "/");
            if (d) {
                while ((de = readdir(d)))
                    if (!strcasecmp(de->d_name, part)) { part = de->d_name; break; }
                snprintf(out + len, cap - len, "/%s", part);
                closedir(d);
            } else
                snprintf(out + len, cap - len, "/%s", part);
        }
    }
    if (!out[0]) strcpy(out, "/");
    free(p);
    return out;
}

/* the arguments of this process: /proc/self/cmdline after the first *.exe (mono runs it) */
static char **own_args(int *count, char **exe)
{
    static char *buf;
    static char **args;
    static int n = -1;
    static char *exe_path;
    if (n < 0) {
        FILE *f = fopen("/proc/self/cmdline", "rb");
        size_t len = 0, cap = 4096, r, i;
        int found = 0;
        buf = malloc(cap + 1);
        while (f && (r = fread(buf + len, 1, cap - len, f)) > 0) {
            len += r;
            if (len == cap) { cap *= 2; buf = realloc(buf, cap + 1); }
        }
        if (f) fclose(f);
        buf[len] = 0;
        args = calloc(len + 1, sizeof(char *));
        n = 0;
        for (i = 0; i < len; i += strlen(buf + i) + 1) {
            const char *a = buf + i;
            size_t al = strlen(a);
            if (found) args[n++] = buf + i;
            else if (al > 4 && !strcasecmp(a + al - 4, ".exe")) { found = 1; exe_path = buf + i; }
        }
    }
    if (count) *count = n;
    if (exe) *exe = exe_path;
    return args;
}

/* ------------------------------------------------------------------------------------------ */
/* the controller's state                                                                       */

typedef struct { char *key; int isStr; double num; char *str; } Data;
typedef struct { int no; int n; int32_t *w; } Fig;
typedef struct { char *ident, *title; Data *d; int nd; Fig *f; int nf; int judge; } Unit;
typedef struct { char *title, *maker, *desc; Unit *u; int nu; } Scene;
typedef struct { char *title; Scene sc[NSCENE]; } Group;
typedef struct { char *k[3]; char *v; } KV;
typedef struct { KV *e; int n; } KVS;
typedef struct {
    Group g[NGROUP];
    int curG, curS;
    KVS sys, prof, port;
    KVS dev;                            /* the device reported: caminfo <camera> <kind>, sysinfo <kind> */
    int setupStatus, measureOut, totalJudge, measureTime, logCount, running;
    long clockOffset;                   /* seconds the clock SetLocalTime set is ahead of the system's */
    char *logFile;
    Group *lastGroup;                   /* set while parsing: the group/scene read last */
    Scene *lastScene;
} State;

static State S;
static int loaded;

/* item catalogue: ident = root namespace of the NNN_*UI part less "_UI" */
enum { ITEM_MEASURE, ITEM_IMAGEINPUT, ITEM_IMAGEPROCESS, ITEM_SUPPORT, ITEM_BRANCH, ITEM_OUTPUT, ITEM_DISPLAY };
static const struct { const char *ident, *title; int kind; } items[] = {
    { "CameraImage", "Camera Image", ITEM_IMAGEINPUT },                    /* 024 */
    { "CameraImageIEEE1394", "Camera Image IEEE1394", ITEM_IMAGEINPUT },   /* 002 */
    { "CameraSwitch", "Camera Switch", ITEM_IMAGEINPUT },                  /* 035 */
    { "MeasureImageSwitch", "Measure Image Switch", ITEM_IMAGEINPUT },     /* 037 */
    { "LabelData", "Label Data", ITEM_MEASURE },                           /* 001 */
    { "CircleAngle", "Circle Angle", ITEM_MEASURE },                       /* 005 */
    { "ColorLabeling", "Color Labeling", ITEM_MEASURE },                   /* 007 */
    { "ScanEdgePosition", "Scan Edge Position", ITEM_MEASURE },            /* 008 */
    { "EcmSearch", "ECM Search", ITEM_MEASURE },                           /* 010 */
    { "ColorData", "Color Data", ITEM_MEASURE },                           /* 019 */
    { "Classification", "Classification", ITEM_MEASURE },                  /* 025 */
    { "FineMatching", "Fine Matching", ITEM_MEASURE },                     /* 026 */
    { "DateVerification", "Date Verification", ITEM_MEASURE },             /* 029 */
    { "PreciseDefect", "Precise Defect", ITEM_MEASURE },                   /* 030 */
    { "EcCircleSearch", "EC Circle Search", ITEM_MEASURE },                /* 033 */
    { "FlexibleSearch", "Flexible Search", ITEM_MEASURE },                 /* 043 */
    { "ScanEdgeWidth", "Scan Edge Width", ITEM_MEASURE },                  /* 048 */
    { "EdgePosition", "Edge Position", ITEM_MEASURE },                     /* 049 */
    { "CharacterInspect", "Character Inspect", ITEM_MEASURE },             /* 050 */
    { "ColorArea", "Color Area", ITEM_MEASURE },                           /* 052 */
    { "EdgePitch", "Edge Pitch", ITEM_MEASURE },                           /* 057 */
    { "Defect", "Defect", ITEM_MEASURE },                                  /* 058 */
    { "Search", "Search", ITEM_MEASURE },                                  /* 059 */
    { "SensitiveSearch", "Sensitive Search", ITEM_MEASURE },               /* 060 */
    { "FilterHighContrast", "Filter High Contrast", ITEM_IMAGEPROCESS },   /* 004 */
    { "FilterColorGray", "Filter Color Gray", ITEM_IMAGEPROCESS },         /* 006 */
    { "Scroll", "Scroll", ITEM_IMAGEPROCESS },                             /* 016 */
    { "Filtering", "Filtering", ITEM_IMAGEPROCESS },                       /* 022 */
    { "FilterExtractColor", "Filter Extract Color", ITEM_IMAGEPROCESS },   /* 034 */
    { "TransPolar", "Trans Polar", ITEM_IMAGEPROCESS },                    /* 038 */
    { "FilterEven", "Filter Even", ITEM_IMAGEPROCESS },                    /* 039 */
    { "SetUnitData", "Set Unit Data", ITEM_SUPPORT },                      /* 003 */
    { "GetUnitFigure", "Get Unit Figure", ITEM_SUPPORT },                  /* 009 */
    { "Wait", "Wait", ITEM_SUPPORT },                                      /* 011 */
    { "GetUnitData", "Get Unit Data", ITEM_SUPPORT },                      /* 015 */
    { "ApproximateCircle", "Approximate Circle", ITEM_SUPPORT },           /* 018 */
    { "ElapsedTime", "Elapsed Time", ITEM_SUPPORT },                       /* 020 */
    { "ApproximateLine", "Approximate Line", ITEM_SUPPORT },               /* 027 */
    { "SetUnitFigure", "Set Unit Figure", ITEM_SUPPORT },                  /* 041 */
    { "ModelDictionary", "Model Dictionary", ITEM_SUPPORT },               /* 045 */
    { "TrendMonitor", "Trend Monitor", ITEM_SUPPORT },                     /* 047 */
    { "InputBranch", "Input Branch", ITEM_BRANCH },                        /* 014 */
    { "Branch", "Branch", ITEM_BRANCH },                                   /* 017 */
    { "ParallelJudge", "Parallel Judge", ITEM_OUTPUT },                    /* 013 */
    { "DataLogging", "Data Logging", ITEM_OUTPUT },                        /* 023 */
    { "NormalData", "Normal Data", ITEM_OUTPUT },                          /* 055 */
    { "ResultDisplay", "Result Display", ITEM_DISPLAY },                   /* 021 */
    { "DisplayImageFile", "Display Image File", ITEM_DISPLAY },            /* 032 */
    { "DisplayLastNG", "Display Last NG", ITEM_DISPLAY },                  /* 044 */
    { "FolderStart", "Folder Start", -1 },                                 /* flow folders: in no palette */
    { "FolderEnd", "Folder End", -1 },
};
#define NITEMS ((int)(sizeof items / sizeof items[0]))

static int item_find(const char *ident)
{
    int i;
    for (i = 0; i < NITEMS; i++)
        if (!strcasecmp(items[i].ident, ident)) return i;
    return -1;
}

/* -- units, scenes, groups -- */

static Data *data_find(Unit *u, const char *key)
{
    int i;
    for (i = 0; i < u->nd; i++)
        if (!strcasecmp(u->d[i].key, key)) return &u->d[i];
    return NULL;
}
static Data *data_get(Unit *u, const char *key)
{
    Data *d = data_find(u, key);
    if (d) return d;
    u->d = realloc(u->d, (u->nd + 1) * sizeof(Data));
    d = &u->d[u->nd++];
    memset(d, 0, sizeof *d);
    d->key = xstrdup(key);
    return d;
}
static Fig *fig_find(Unit *u, int no)
{
    int i;
    for (i = 0; i < u->nf; i++)
        if (u->f[i].no == no) return &u->f[i];
    return NULL;
}
static Fig *fig_get(Unit *u, int no)
{
    Fig *f = fig_find(u, no);
    if (f) return f;
    u->f = realloc(u->f, (u->nf + 1) * sizeof(Fig));
    f = &u->f[u->nf++];
    memset(f, 0, sizeof *f);
    f->no = no;
    return f;
}
static void fig_set(Fig *f, const int32_t *w, int n)
{
    free(f->w);
    f->n = n;
    f->w = malloc((n ? n : 1) * sizeof(int32_t));
    if (n) memcpy(f->w, w, n * sizeof(int32_t));
}

static void unit_free(Unit *u)
{
    int i;
    free(u->ident); free(u->title);
    for (i = 0; i < u->nd; i++) { free(u->d[i].key); free(u->d[i].str); }
    for (i = 0; i < u->nf; i++) free(u->f[i].w);
    free(u->d); free(u->f);
    memset(u, 0, sizeof *u);
}
static void unit_copy(Unit *dst, const Unit *src)
{
    int i;
    memset(dst, 0, sizeof *dst);
    dst->ident = xstrdup(src->ident);
    dst->title = xstrdup(src->title);
    dst->judge = src->judge;
    dst->nd = src->nd;
    dst->d = calloc(src->nd + 1, sizeof(Data));
    for (i = 0; i < src->nd; i++) {
        dst->d[i] = src->d[i];
        dst->d[i].key = xstrdup(src->d[i].key);
        dst->d[i].str = src->d[i].str ? xstrdup(src->d[i].str) : NULL;
    }
    dst->nf = src->nf;
    dst->f = calloc(src->nf + 1, sizeof(Fig));
    for (i = 0; i < src->nf; i++) { dst->f[i].no = src->f[i].no; fig_set(&dst->f[i], src->f[i].w, src->f[i].n); }
}
static void unit_new(Unit *u, int item)
{
    memset(u, 0, sizeof *u);
    u->ident = xstrdup(items[item].ident);
    u->title = xstrdup(items[item].title);
    if (!strcmp(u->ident, "ModelDictionary")) {    /* its 36 characters (3 keyboards of 12), blank */
        Data *d = data_get(u, "string");
        d->isStr = 1;
        set_str(&d->str, "                                    ");
    }
}

static Unit *scene_insert(Scene *sc, int at)
{
    if (at < 0 || at > sc->nu) at = sc->nu;
    sc->u = realloc(sc->u, (sc->nu + 1) * sizeof(Unit));
    memmove(&sc->u[at + 1], &sc->u[at], (sc->nu - at) * sizeof(Unit));
    sc->nu++;
    memset(&sc->u[at], 0, sizeof(Unit));
    return &sc->u[at];
}
static void scene_clear_units(Scene *sc)
{
    int i;
    for (i = 0; i < sc->nu; i++) unit_free(&sc->u[i]);
    free(sc->u);
    sc->u = NULL;
    sc->nu = 0;
}
static void scene_free(Scene *sc)
{
    scene_clear_units(sc);
    free(sc->title); free(sc->maker); free(sc->desc);
    sc->title = sc->maker = sc->desc = NULL;
}
static void scene_copy(Scene *dst, const Scene *src)
{
    int i;
    scene_free(dst);
    dst->title = xstrdup(src->title);
    dst->maker = xstrdup(src->maker);
    dst->desc = xstrdup(src->desc);
    dst->nu = src->nu;
    dst->u = calloc(src->nu + 1, sizeof(Unit));
    for (i = 0; i < src->nu; i++) unit_copy(&dst->u[i], &src->u[i]);
}
/* a new scene holds one camera image unit */
static void scene_default(Scene *sc, int no)
{
    char t[64];
    scene_free(sc);
    snprintf(t, sizeof t, "Scene %d", no);
    sc->title = xstrdup(t);
    sc->maker = xstrdup("");
    sc->desc = xstrdup("");
    unit_new(scene_insert(sc, 0), item_find("CameraImage"));
}
static void group_default(Group *g, int no)
{
    char t[64];
    int s;
    snprintf(t, sizeof t, "Scene group %d", no);
    set_str(&g->title, t);
    for (s = 0; s < NSCENE; s++) scene_default(&g->sc[s], s);
}
static void group_copy(Group *dst, const Group *src)
{
    int s;
    set_str(&dst->title, src->title);
    for (s = 0; s < NSCENE; s++) scene_copy(&dst->sc[s], &src->sc[s]);
}

static void kvs_free(KVS *k)
{
    int i, j;
    for (i = 0; i < k->n; i++) { for (j = 0; j < 3; j++) free(k->e[i].k[j]); free(k->e[i].v); }
    free(k->e);
    k->e = NULL;
    k->n = 0;
}
static KV *kvs_find(KVS *k, const char *a, const char *b, const char *c)
{
    int i;
    for (i = 0; i < k->n; i++)
        if (!strcasecmp(k->e[i].k[0], a ? a : "") && !strcasecmp(k->e[i].k[1], b ? b : "") &&
            !strcasecmp(k->e[i].k[2], c ? c : ""))
            return &k->e[i];
    return NULL;
}
static void kvs_set(KVS *k, const char *a, const char *b, const char *c, const char *v)
{
    KV *e = kvs_find(k, a, b, c);
    if (!e) {
        k->e = realloc(k->e, (k->n + 1) * sizeof(KV));
        e = &k->e[k->n++];
        e->k[0] = xstrdup(a); e->k[1] = xstrdup(b); e->k[2] = xstrdup(c);
        e->v = NULL;
    }
    set_str(&e->v, v);
}

static void state_free(State *st)
{
    int g, s;
    for (g = 0; g < NGROUP; g++) {
        for (s = 0; s < NSCENE; s++) scene_free(&st->g[g].sc[s]);
        free(st->g[g].title);
    }
    kvs_free(&st->sys); kvs_free(&st->prof); kvs_free(&st->port); kvs_free(&st->dev);
    free(st->logFile);
    memset(st, 0, sizeof *st);
}

/* a fresh controller: every scene has a camera image unit; scene 0 of group 0 also holds one unit
   of every other item, so that each setup program can be reached; its I/O modules are fitted, the
   first of each list of the start-up settings (054's text data) */
static void state_seed(State *st)
{
    int g, i;
    state_free(st);
    for (g = 0; g < NGROUP; g++) group_default(&st->g[g], g);
    for (i = 0; i < NITEMS; i++)
        if (items[i].kind >= 0 && strcmp(items[i].ident, "CameraImage"))
            unit_new(scene_insert(&st->g[0].sc[0], -1), i);
    kvs_set(&st->sys, "IoModule", "ioIdent0", "", "ParallelIo");
    kvs_set(&st->sys, "IoModule", "ioIdent1", "", "SerialNormal");
    kvs_set(&st->sys, "IoModule", "ioIdent2", "", "UdpNormal");
    st->measureOut = 1;
    st->totalJudge = 0;
    st->logFile = xstrdup("");
}

/* -- state file -- */

static void put_tok(FILE *f, const char *s)
{
    const unsigned char *p = (const unsigned char *)(s ? s : "");
    fputc(' ', f);
    if (!*p) { fputs("%00", f); return; }
    for (; *p; p++)
        if (*p <= 0x20 || *p == '%' || *p == 0x7f) fprintf(f, "%%%02X", *p);
        else fputc(*p, f);
}
static void unescape(char *s)
{
    char *o = s;
    for (; *s; s++) {
        if (*s == '%' && isxdigit((unsigned char)s[1]) && isxdigit((unsigned char)s[2])) {
            char h[3] = { s[1], s[2], 0 };
            int c = (int)strtol(h, NULL, 16);
            if (c) *o++ = (char)c;
            s += 2;
        } else *o++ = *s;
    }
    *o = 0;
}

static void write_unit(FILE *f, const Unit *u)
{
    int i, j;
    char num[64];
    fputs("unit", f); put_tok(f, u->ident); put_tok(f, u->title); fprintf(f, " %d\n", u->judge);
    for (i = 0; i < u->nd; i++) {
        if (u->d[i].isStr) { fputs("s", f); put_tok(f, u->d[i].key); put_tok(f, u->d[i].str); }
        else { fmt_num(num, sizeof num, u->d[i].num); fputs("n", f); put_tok(f, u->d[i].key); fprintf(f, " %s", num); }
        fputc('\n', f);
    }
    for (i = 0; i < u->nf; i++) {
        fprintf(f, "fig %d %d", u->f[i].no, u->f[i].n);
        for (j = 0; j < u->f[i].n; j++) fprintf(f, " %d", u->f[i].w[j]);
        fputc('\n', f);
    }
}
static void write_scene(FILE *f, const Scene *sc, int no)
{
    int i;
    fprintf(f, "scene %d", no); put_tok(f, sc->title); put_tok(f, sc->maker); put_tok(f, sc->desc); fputc('\n', f);
    for (i = 0; i < sc->nu; i++) write_unit(f, &sc->u[i]);
}
static void write_group(FILE *f, const Group *g, int no)
{
    int s;
    fprintf(f, "group %d", no); put_tok(f, g->title); fputc('\n', f);
    for (s = 0; s < NSCENE; s++) write_scene(f, &g->sc[s], s);
}
static void write_sys(FILE *f, const State *st)
{
    int i;
    for (i = 0; i < st->sys.n; i++) {
        fputs("sys", f); put_tok(f, st->sys.e[i].k[0]); put_tok(f, st->sys.e[i].k[1]); put_tok(f, st->sys.e[i].v); fputc('\n', f);
    }
}
static void write_state(FILE *f, const State *st)
{
    int i;
    fputs("FZSTUB-STATE 1\n", f);
    fprintf(f, "current %d %d\n", st->curG, st->curS);
    fprintf(f, "status %d %d %d %d %d %d\n", st->setupStatus, st->measureOut, st->totalJudge,
            st->measureTime, st->logCount, st->running);
    fputs("logfile", f); put_tok(f, st->logFile); fputc('\n', f);
    fprintf(f, "clock %ld\n", st->clockOffset);
    write_sys(f, st);
    for (i = 0; i < st->prof.n; i++) {
        fputs("profile", f); put_tok(f, st->prof.e[i].k[0]); put_tok(f, st->prof.e[i].k[1]);
        put_tok(f, st->prof.e[i].k[2]); put_tok(f, st->prof.e[i].v); fputc('\n', f);
    }
    for (i = 0; i < st->port.n; i++) {
        fputs("port", f); put_tok(f, st->port.e[i].k[0]); put_tok(f, st->port.e[i].k[1]);
        put_tok(f, st->port.e[i].v); fputc('\n', f);
    }
    for (i = 0; i < st->dev.n; i++) {
        fputs(st->dev.e[i].k[0], f); put_tok(f, st->dev.e[i].k[1]);
        if (*st->dev.e[i].k[2]) put_tok(f, st->dev.e[i].k[2]);
        put_tok(f, st->dev.e[i].v); fputc('\n', f);
    }
    for (i = 0; i < NGROUP; i++) write_group(f, &st->g[i], i);
}

/* reads a state (or a part of one: scene, group, system data) into st, which keeps what the
   file does not hold; returns 0 when the file could be read */
static int read_state(const char *path, State *st)
{
    FILE *f = fopen(path, "r");
    char *line = NULL, **tok = NULL;
    size_t cap = 0;
    int ntokcap = 0;
    Unit *unit = NULL;
    if (!f) return -1;
    st->lastGroup = NULL;
    st->lastScene = NULL;
    while (getline(&line, &cap, f) > 0) {
        int nt = 0;
        char *p = line, *save = NULL, *t;
        for (t = strtok_r(p, " \r\n", &save); t; t = strtok_r(NULL, " \r\n", &save)) {
            if (nt >= ntokcap) { ntokcap = ntokcap ? ntokcap * 2 : 64; tok = realloc(tok, ntokcap * sizeof(char *)); }
            unescape(t);
            tok[nt++] = t;
        }
        if (!nt) continue;
        if (!strcmp(tok[0], "current") && nt >= 3) { st->curG = atoi(tok[1]); st->curS = atoi(tok[2]); }
        else if (!strcmp(tok[0], "status") && nt >= 7) {
            st->setupStatus = atoi(tok[1]); st->measureOut = atoi(tok[2]); st->totalJudge = atoi(tok[3]);
            st->measureTime = atoi(tok[4]); st->logCount = atoi(tok[5]); st->running = atoi(tok[6]);
        }
        else if (!strcmp(tok[0], "logfile") && nt >= 2) set_str(&st->logFile, tok[1]);
        else if (!strcmp(tok[0], "clock") && nt >= 2) st->clockOffset = atol(tok[1]);
        else if (!strcmp(tok[0], "sys") && nt >= 4) kvs_set(&st->sys, tok[1], tok[2], "", tok[3]);
        else if (!strcmp(tok[0], "profile") && nt >= 5) kvs_set(&st->prof, tok[1], tok[2], tok[3], tok[4]);
        else if (!strcmp(tok[0], "port") && nt >= 4) kvs_set(&st->port, tok[1], tok[2], "", tok[3]);
        else if (!strcmp(tok[0], "caminfo") && nt >= 4) kvs_set(&st->dev, tok[0], tok[1], tok[2], tok[3]);
        else if (!strcmp(tok[0], "sysinfo") && nt >= 3) kvs_set(&st->dev, tok[0], tok[1], "", tok[2]);
        else if (!strcmp(tok[0], "group") && nt >= 3) {
            int g = atoi(tok[1]);
            if (g < 0 || g >= NGROUP) g = 0;
            st->lastGroup = &st->g[g];
            set_str(&st->lastGroup->title, tok[2]);
        }
        else if (!strcmp(tok[0], "scene") && nt >= 5) {
            int s = atoi(tok[1]);
            if (!st->lastGroup) st->lastGroup = &st->g[0];
            if (s < 0 || s >= NSCENE) s = 0;
            st->lastScene = &st->lastGroup->sc[s];
            scene_free(st->lastScene);
            st->lastScene->title = xstrdup(tok[2]);
            st->lastScene->maker = xstrdup(tok[3]);
            st->lastScene->desc = xstrdup(tok[4]);
            unit = NULL;
        }
        else if (!strcmp(tok[0], "unit") && nt >= 4 && st->lastScene) {
            unit = scene_insert(st->lastScene, -1);
            unit->ident = xstrdup(tok[1]);
            unit->title = xstrdup(tok[2]);
            unit->judge = atoi(tok[3]);
        }
        else if (!strcmp(tok[0], "n") && nt >= 3 && unit) {
            Data *d = data_get(unit, tok[1]);
            d->isStr = 0; d->num = parse_num(tok[2], NULL);
        }
        else if (!strcmp(tok[0], "s") && nt >= 3 && unit) {
            Data *d = data_get(unit, tok[1]);
            d->isStr = 1; set_str(&d->str, tok[2]);
        }
        else if (!strcmp(tok[0], "fig") && nt >= 3 && unit) {
            int n = atoi(tok[2]), i;
            Fig *fg = fig_get(unit, atoi(tok[1]));
            if (n > nt - 3) n = nt - 3;
            if (n < 0) n = 0;
            free(fg->w);
            fg->n = n;
            fg->w = malloc((n ? n : 1) * sizeof(int32_t));
            for (i = 0; i < n; i++) fg->w[i] = (int32_t)strtol(tok[3 + i], NULL, 10);
        }
    }
    free(line);
    free(tok);
    fclose(f);
    return 0;
}

/* write to a temporary file in the same folder and rename it over the target */
static int save_to(const char *path, void (*writer)(FILE *, const void *), const void *arg)
{
    char tmp[4400];
    FILE *f;
    snprintf(tmp, sizeof tmp, "%s.tmp%d", path, (int)getpid());
    f = fopen(tmp, "w");
    if (!f) return -1;
    writer(f, arg);
    if (fclose(f) != 0 || rename(tmp, path) != 0) { unlink(tmp); return -1; }
    return 0;
}
static void writer_state(FILE *f, const void *a) { write_state(f, a); }

/* -- sharing between processes -- */

static pthread_mutex_t state_mu = PTHREAD_MUTEX_INITIALIZER;
static int lock_fd = -1;
static struct stat known;               /* the state file as this process last read or wrote it */

static void state_path(char *out, size_t n) { init_bin_dir(); bin_path(STATE_FILE, out, n); }

static void fix_current(void)
{
    if (S.curG < 0 || S.curG >= NGROUP) S.curG = 0;
    if (S.curS < 0 || S.curS >= NSCENE) S.curS = 0;
}

static void save_state(void)
{
    char path[4200];
    state_path(path, sizeof path);
    if (save_to(path, writer_state, &S) == 0) stat(path, &known);
}

/* reload when another process changed the file (or seed a new state when there is none) */
static void sync_state(void)
{
    char path[4200];
    struct stat st;
    state_path(path, sizeof path);
    if (stat(path, &st) != 0) {
        if (!loaded) { state_seed(&S); loaded = 1; save_state(); }
        return;
    }
    if (loaded && st.st_ino == known.st_ino && st.st_size == known.st_size &&
        st.st_mtim.tv_sec == known.st_mtim.tv_sec && st.st_mtim.tv_nsec == known.st_mtim.tv_nsec)
        return;
    {
        State fresh;
        memset(&fresh, 0, sizeof fresh);
        state_seed(&fresh);
        if (read_state(path, &fresh) == 0) {
            state_free(&S);
            S = fresh;
            loaded = 1;
            known = st;
            fix_current();
        } else {
            state_free(&fresh);
            if (!loaded) { state_seed(&S); loaded = 1; }
        }
    }
}

static void rd(void) { pthread_mutex_lock(&state_mu); sync_state(); }
static void rd_end(void) { pthread_mutex_unlock(&state_mu); }

/* the device the core reports: the state's line "caminfo <no> <kind> <value>" or "sysinfo <no> <value>"
   (kind < 0), def when it has none */
static int32_t dev_info(const char *what, int32_t no, int32_t kind, int32_t def)
{
    char a[16], b[16];
    KV *e;
    snprintf(a, sizeof a, "%d", no);
    if (kind < 0) b[0] = 0; else snprintf(b, sizeof b, "%d", kind);
    rd();
    e = kvs_find(&S.dev, what, a, b);
    if (e && e->v) def = (int32_t)strtol(e->v, NULL, 10);
    rd_end();
    return def;
}
static void wr(void)
{
    char path[4200];
    pthread_mutex_lock(&state_mu);
    if (lock_fd < 0) { init_bin_dir(); lock_fd = open(bin_path(LOCK_FILE, path, sizeof path), O_RDWR | O_CREAT | O_CLOEXEC, 0666); }
    if (lock_fd >= 0) while (flock(lock_fd, LOCK_EX) != 0 && errno == EINTR) {}
    sync_state();
}
static void wr_end(int changed)
{
    if (changed) save_state();
    if (lock_fd >= 0) flock(lock_fd, LOCK_UN);
    pthread_mutex_unlock(&state_mu);
}

static Scene *scene_at(int s)
{
    if (s == -1) s = S.curS;
    return (s >= 0 && s < NSCENE) ? &S.g[S.curG].sc[s] : NULL;
}
static Unit *unit_at(int s, int u)
{
    Scene *sc = scene_at(s);
    return (sc && u >= 0 && u < sc->nu) ? &sc->u[u] : NULL;
}
static Unit *cur_unit(int u) { return unit_at(S.curS, u); }
static Group *group_at(int g)
{
    if (g == -1) g = S.curG;
    return (g >= 0 && g < NGROUP) ? &S.g[g] : NULL;
}

/* ------------------------------------------------------------------------------------------ */
/* low memory blocks: callers rebuild some pointers from 32-bit integers                      */

static void *low_alloc(size_t n)
{
    size_t total = n + 16;
    char *p = mmap(NULL, total, PROT_READ | PROT_WRITE, MAP_PRIVATE | MAP_ANONYMOUS | MAP_32BIT, -1, 0);
    if (p == MAP_FAILED) return NULL;
    *(size_t *)p = total;
    return p + 16;
}
static void low_free(void *v)
{
    char *p = v;
    if (!p) return;
    p -= 16;
    munmap(p, *(size_t *)p);
}

/* ------------------------------------------------------------------------------------------ */
/* window messages through Mono's own XplatUI                                                   */

typedef void *(*fn_p_p)(void *);
static struct {
    int tried, ok;
    void *(*thread_attach)(void *);
    void (*thread_detach)(void *);
    void *(*domain_get)(void);
    void (*assembly_foreach)(void (*)(void *, void *), void *);
    void *(*assembly_get_image)(void *);
    const char *(*image_get_name)(void *);
    void *(*class_from_name)(void *, const char *, const char *);
    void *(*class_get_method_from_name)(void *, const char *, int);
    void *(*runtime_invoke)(void *, void *, void **, void **);
    void *(*value_box)(void *, void *, void *);
    void *(*object_unbox)(void *);
    void *(*get_intptr_class)(void);
    void *(*get_object_class)(void);
    void *(*get_corlib)(void);
    void *(*array_new)(void *, void *, uintptr_t);
    char *(*array_addr_with_size)(void *, int, uintptr_t);
    void (*gc_wbarrier_set_arrayref)(void *, void *, void *);
    void *(*type_get_object)(void *, void *);
    void *(*class_get_type)(void *);
    void *(*method_get_object)(void *, void *, void *);
    void *(*method_desc_new)(const char *, int);
    void *(*method_desc_search_in_class)(void *, void *);
    void *swf;                          /* System.Windows.Forms image */
    void *xplat, *control, *msgClass, *wndProcType, *postMessage, *sendMessage, *fromHandle,
         *invoke, *createDelegate, *grabInfo, *ungrabWindow;
} M;

static void find_swf(void *assembly, void *unused)
{
    void *image = M.assembly_get_image(assembly);
    (void)unused;
    if (image && !strcmp(M.image_get_name(image), "System.Windows.Forms")) M.swf = image;
}

/* resolve the embedding API and the System.Windows.Forms members once System.Windows.Forms is
   loaded; the calling thread must be attached */
static int mono_ready(void)
{
    if (!M.tried) {
        M.tried = 1;
#define SYM(field, name) if (!(*(void **)&M.field = dlsym(RTLD_DEFAULT, name))) return 0
        SYM(thread_attach, "mono_thread_attach");
        SYM(thread_detach, "mono_thread_detach");
        SYM(domain_get, "mono_domain_get");
        SYM(assembly_foreach, "mono_assembly_foreach");
        SYM(assembly_get_image, "mono_assembly_get_image");
        SYM(image_get_name, "mono_image_get_name");
        SYM(class_from_name, "mono_class_from_name");
        SYM(class_get_method_from_name, "mono_class_get_method_from_name");
        SYM(runtime_invoke, "mono_runtime_invoke");
        SYM(value_box, "mono_value_box");
        SYM(object_unbox, "mono_object_unbox");
        SYM(get_intptr_class, "mono_get_intptr_class");
        SYM(get_object_class, "mono_get_object_class");
        SYM(get_corlib, "mono_get_corlib");
        SYM(array_new, "mono_array_new");
        SYM(array_addr_with_size, "mono_array_addr_with_size");
        SYM(gc_wbarrier_set_arrayref, "mono_gc_wbarrier_set_arrayref");
        SYM(type_get_object, "mono_type_get_object");
        SYM(class_get_type, "mono_class_get_type");
        SYM(method_get_object, "mono_method_get_object");
        SYM(method_desc_new, "mono_method_desc_new");
        SYM(method_desc_search_in_class, "mono_method_desc_search_in_class");
#undef SYM
        M.ok = 1;
    }
    if (!M.ok) return 0;
    if (!M.swf) {
        void *delegate, *desc;
        M.assembly_foreach(find_swf, NULL);
        if (!M.swf) return 0;
        M.xplat = M.class_from_name(M.swf, "System.Windows.Forms", "XplatUI");
        M.control = M.class_from_name(M.swf, "System.Windows.Forms", "Control");
        M.msgClass = M.class_from_name(M.swf, "System.Windows.Forms", "Msg");
        M.wndProcType = M.class_from_name(M.swf, "System.Windows.Forms", "XplatUIDriver/WndProc");
        if (!M.xplat || !M.control || !M.msgClass || !M.wndProcType) { M.ok = 0; return 0; }
        M.postMessage = M.class_get_method_from_name(M.xplat, "PostMessage", 4);
        M.sendMessage = M.class_get_method_from_name(M.xplat, "SendMessage", 4);
        M.fromHandle = M.class_get_method_from_name(M.control, "FromHandle", 1);
        M.invoke = M.class_get_method_from_name(M.control, "Invoke", 2);
        delegate = M.class_from_name(M.get_corlib(), "System", "Delegate");
        desc = M.method_desc_new("System.Delegate:CreateDelegate(System.Type,System.Reflection.MethodInfo)", 1);
        M.createDelegate = (delegate && desc) ? M.method_desc_search_in_class(desc, delegate) : NULL;
        if (!M.postMessage || !M.sendMessage || !M.fromHandle || !M.invoke || !M.createDelegate) { M.ok = 0; return 0; }
    }
    return 1;
}

/* the control a window handle belongs to, NULL when the window is gone */
static void *control_of(intptr_t hwnd)
{
    void *args[1] = { &hwnd }, *exc = NULL;
    void *ctl = M.runtime_invoke(M.fromHandle, NULL, args, &exc);
    return exc ? NULL : ctl;
}

/* XplatUI.PostMessage from the calling thread (already in managed code); 0 = posted */
static int post_message(intptr_t hwnd, int32_t msg, intptr_t wp, intptr_t lp)
{
    void *args[4] = { &hwnd, &msg, &wp, &lp }, *exc = NULL;
    if (!control_of(hwnd)) return -1;
    M.runtime_invoke(M.postMessage, NULL, args, &exc);
    return exc ? -1 : 0;
}

/* XplatUI.SendMessage run on the window's own thread (Control.Invoke waits for it), so the
   handler's result comes back; 0 = sent */
static int send_message(intptr_t hwnd, int32_t msg, intptr_t wp, intptr_t lp, intptr_t *result)
{
    void *dom = M.domain_get(), *ctl, *type, *mi, *del, *arr, *ret, *exc = NULL;
    void *cd[2], *inv[2], *vals[4];
    int i;
    ctl = control_of(hwnd);
    if (!ctl) return -1;
    type = M.type_get_object(dom, M.class_get_type(M.wndProcType));
    mi = M.method_get_object(dom, M.sendMessage, M.xplat);
    cd[0] = type; cd[1] = mi;
    del = M.runtime_invoke(M.createDelegate, NULL, cd, &exc);
    if (exc || !del) return -2;
    vals[0] = M.value_box(dom, M.get_intptr_class(), &hwnd);
    vals[1] = M.value_box(dom, M.msgClass, &msg);
    vals[2] = M.value_box(dom, M.get_intptr_class(), &wp);
    vals[3] = M.value_box(dom, M.get_intptr_class(), &lp);
    arr = M.array_new(dom, M.get_object_class(), 4);
    for (i = 0; i < 4; i++) M.gc_wbarrier_set_arrayref(arr, M.array_addr_with_size(arr, sizeof(void *), i), vals[i]);
    inv[0] = del; inv[1] = arr;
    ret = M.runtime_invoke(M.invoke, ctl, inv, &exc);
    if (exc) return -2;
    *result = ret ? *(intptr_t *)M.object_unbox(ret) : 0;
    return 0;
}

/* windows registered with AddEventWindow in this process */
typedef struct { int kind; intptr_t hwnd; void *domain; } Reg;
static Reg regs[256];
static int nregs;
static pthread_mutex_t reg_mu = PTHREAD_MUTEX_INITIALIZER;

static void reg_drop(int kind, intptr_t hwnd)
{
    int i;
    pthread_mutex_lock(&reg_mu);
    for (i = 0; i < nregs; i++)
        if (regs[i].kind == kind && regs[i].hwnd == hwnd) {
            memmove(&regs[i], &regs[i + 1], (nregs - i - 1) * sizeof(Reg));
            nregs--;
            break;
        }
    pthread_mutex_unlock(&reg_mu);
}

/* post one event to every live window of its kind in the caller's application domain */
static void post_event(int kind, intptr_t wp)
{
    Reg list[256];
    int n = 0, i;
    void *dom;
    if (!mono_ready()) return;
    dom = M.domain_get();
    M.thread_attach(dom);
    if (!mono_ready()) return;
    pthread_mutex_lock(&reg_mu);
    for (i = 0; i < nregs; i++)
        if (regs[i].kind == kind && regs[i].domain == dom) list[n++] = regs[i];
    pthread_mutex_unlock(&reg_mu);
    for (i = 0; i < n; i++)
        if (post_message(list[i].hwnd, ev_msg[kind], wp, 0) != 0) reg_drop(kind, list[i].hwnd);
}

/* -- serial commands and parallel inputs from fzstub-input.txt -- */

/* a file in bin/ that other programs write lines to: taken whole every 100 ms while its windows
   are registered, each line handed to take; with a log, the lines taken are appended to it and every
   process hands on each line of the log written since its poller started */
typedef struct { const char *name; int (*ready)(void); void (*take)(char *line); const char *log; pthread_t t; int started; } Poller;

static void reply(const char *fmt, ...) __attribute__((format(printf, 1, 2)));
#include <stdarg.h>
static void reply(const char *fmt, ...)
{
    char path[4200];
    FILE *f;
    va_list ap;
    init_bin_dir();
    f = fopen(bin_path(REPLY_FILE, path, sizeof path), "a");
    if (!f) return;
    va_start(ap, fmt);
    vfprintf(f, fmt, ap);
    va_end(ap);
    fputc('\n', f);
    fclose(f);
}

/* the newest live window registered for a kind, attached to its domain */
static int take_window(int kind, Reg *out)
{
    int i, found = 0;
    pthread_mutex_lock(&reg_mu);
    for (i = nregs - 1; i >= 0; i--)
        if (regs[i].kind == kind) { *out = regs[i]; found = 1; break; }
    pthread_mutex_unlock(&reg_mu);
    return found;
}

static int has_window(int kind) { Reg r; return take_window(kind, &r); }

/* One message is sent from a thread of its own that Mono knows only while it lives (the poller
   itself never enters Mono, so Mono neither waits for it nor stops it). */
typedef struct { Reg *w; int32_t msg; intptr_t wp, lp, result; int sent; } Delivery;
static void *deliver_thread(void *arg)
{
    Delivery *d = arg;
    void *thread = M.thread_attach(d->w->domain);
    d->sent = mono_ready() ? send_message(d->w->hwnd, d->msg, d->wp, d->lp, &d->result) : -2;
    M.thread_detach(thread);
    return NULL;
}
static int deliver(Reg *w, int32_t msg, intptr_t wp, intptr_t lp, intptr_t *result)
{
    Delivery d = { w, msg, wp, lp, 0, -2 };
    pthread_t t;
    sigset_t none, old;
    sigemptyset(&none);
    pthread_sigmask(SIG_SETMASK, &none, &old);  /* Mono stops its threads with signals */
    if (pthread_create(&t, NULL, deliver_thread, &d) == 0) pthread_join(t, NULL);
    pthread_sigmask(SIG_SETMASK, &old, NULL);
    *result = d.result;
    return d.sent;
}

/* WM_COPYDATA block of 056 SerialCommand: bytes 0..4095 the command and its arguments, UTF-16,
   each NUL-terminated; 4096..4099 the argument count; from 4100 a trailing string (the I/O ident
   the handler answers through SendString); all below 2 GiB */
static void do_serial(const char *line, char **tok, int nt)
{
    struct { uint32_t dwData; uint32_t cbData; void *lpData; } *cds;
    const char *ioIdent = "SerialNormal";
    size_t size = 4100 + (strlen(ioIdent) + 1) * 2, off = 0;
    char *block;
    int i, argc = nt - 2, sent = -1;
    intptr_t result = 0;
    Reg w;
    if (!M.ok || !take_window(EV_SERIALCOMMAND, &w)) { reply("%s -> no window", line); return; }
    block = low_alloc(size + 64);
    if (!block) { reply("%s -> no memory", line); return; }
    memset(block, 0, size + 64);
    for (i = 1; i < nt; i++) {
        size_t room = (4096 - off) / 2;
        if (room < 1) break;
        off += (u8to16(tok[i], (uint16_t *)(block + off), room) + 1) * 2;
    }
    memcpy(block + 4096, &argc, 4);
    u8to16(ioIdent, (uint16_t *)(block + 4100), strlen(ioIdent) + 1);
    cds = (void *)(block + ((size + 15) & ~(size_t)15));
    cds->dwData = 0;
    cds->cbData = (uint32_t)size;
    cds->lpData = block;
    sent = deliver(&w, WM_COPYDATA, 0, (intptr_t)cds, &result);
    if (sent == 0) reply("%s -> %d", line, (int)(int32_t)result);
    else { if (sent == -1) reg_drop(EV_SERIALCOMMAND, w.hwnd); reply("%s -> not delivered", line); }
    low_free(block);
}

static void do_parallel(const char *line, char **tok, int nt)
{
    uint32_t bits;
    intptr_t result = 0;
    int sent = -1;
    Reg w;
    if (nt < 2) { reply("%s -> no bit pattern", line); return; }
    bits = (uint32_t)strtoul(tok[1], NULL, 0);
    if (!M.ok || !take_window(EV_PARALLELCOMMAND, &w)) { reply("%s -> no window", line); return; }
    sent = deliver(&w, ev_msg[EV_PARALLELCOMMAND], (intptr_t)bits, 0, &result);
    if (sent == 0) reply("%s -> %d", line, (int)(int32_t)result);
    else { if (sent == -1) reg_drop(EV_PARALLELCOMMAND, w.hwnd); reply("%s -> not delivered", line); }
}

static void input_line(char *line)
{
    char copy[4096], work[4096], *tok[1024], *save = NULL, *t;
    int nt = 0;
    line[strcspn(line, "\r\n")] = 0;
    snprintf(copy, sizeof copy, "%s", line);
    snprintf(work, sizeof work, "%s", line);
    for (t = strtok_r(work, " \t", &save); t && nt < 1024; t = strtok_r(NULL, " \t", &save)) tok[nt++] = t;
    if (!nt || tok[0][0] == '#') return;
    if (!strcasecmp(tok[0], "SERIAL") && nt >= 2) do_serial(copy, tok, nt);
    else if (!strcasecmp(tok[0], "PARALLEL")) do_parallel(copy, tok, nt);
    else reply("%s -> unknown line", copy);
}
static int input_ready(void) { return has_window(EV_SERIALCOMMAND) || has_window(EV_PARALLELCOMMAND); }
static Poller inputPoller = { INPUT_FILE, input_ready, input_line };

static void *poll_file(void *arg)
{
    Poller *p = arg;
    char in[4200], mine[4300], log[4200];
    struct stat st;
    long seen = 0;
    init_bin_dir();
    bin_path(p->name, in, sizeof in);
    snprintf(mine, sizeof mine, "%s.%d", in, (int)getpid());
    if (p->log && stat(bin_path(p->log, log, sizeof log), &st) == 0) seen = (long)st.st_size;
    for (;;) {
        FILE *f, *out;
        char *line = NULL;
        size_t cap = 0;
        ssize_t n;
        usleep(100 * 1000);
        if (!p->ready()) continue;
        if (rename(in, mine) == 0) {                            /* take the whole file; writers make a new one */
            f = fopen(mine, "r");
            out = p->log ? fopen(log, "a") : NULL;
            while (f && (n = getline(&line, &cap, f)) > 0)
                if (!p->log) p->take(line);
                else if (out) fprintf(out, "%s%s", line, line[n - 1] == '\n' ? "" : "\n");
            if (out) fclose(out);
            if (f) fclose(f);
            unlink(mine);
        }
        if (p->log && (f = fopen(log, "r")) != NULL) {          /* the log's new whole lines */
            if (fstat(fileno(f), &st) == 0 && st.st_size < seen) seen = 0;  /* removed: a new log */
            fseek(f, seen, SEEK_SET);
            while ((n = getline(&line, &cap, f)) > 0 && line[n - 1] == '\n') { seen += n; p->take(line); }
            fclose(f);
        }
        free(line);
    }
    return NULL;
}

static void start_poller(Poller *p)
{
    sigset_t all, old;
    if (p->started) return;
    sigfillset(&all);
    pthread_sigmask(SIG_SETMASK, &all, &old);       /* signals stay with Mono's threads */
    if (pthread_create(&p->t, NULL, poll_file, p) == 0) { pthread_detach(p->t); p->started = 1; }
    pthread_sigmask(SIG_SETMASK, &old, NULL);
}

/* ------------------------------------------------------------------------------------------ */
/* process-local records                                                                        */

static struct { int on, g, s, u; Unit copy; } setup;                /* Begin/EndSetupUnit */
typedef struct { intptr_t hwnd; int32_t x, y, w, h, unit, sub, ox, oy, update, visible; double mag; } ImageWin;
static ImageWin imageWin[16];
static struct { intptr_t hwnd; int32_t unit, sub, update, visible; } textWin;
static struct { intptr_t hwnd; int32_t x, y, font; } judgeWin, timeWin;
static intptr_t topWindow[8];
static int currentCoreRA;

static double now_ms(void)
{
    struct timespec t;
    clock_gettime(CLOCK_MONOTONIC, &t);
    return t.tv_sec * 1000.0 + t.tv_nsec / 1e6;
}

/* ------------------------------------------------------------------------------------------ */
/* A. setup, processes, shared data                                                             */

EXPORT int32_t BeginSetupUnit(int32_t unitNo)
{
    Unit *u;
    rd();
    u = cur_unit(unitNo);
    if (u) {
        if (setup.on) unit_free(&setup.copy);
        unit_copy(&setup.copy, u);
        setup.on = 1; setup.g = S.curG; setup.s = S.curS; setup.u = unitNo;
    }
    rd_end();
    return u ? 0 : -1;
}

EXPORT int32_t EndSetupUnit(int32_t exitMode)
{
    int changed = 0;
    wr();
    if (setup.on && exitMode != 1) {
        Scene *sc = &S.g[setup.g].sc[setup.s];
        if (setup.u < sc->nu) {
            unit_free(&sc->u[setup.u]);
            unit_copy(&sc->u[setup.u], &setup.copy);
            changed = 1;
        }
    }
    if (setup.on) { unit_free(&setup.copy); setup.on = 0; }
    wr_end(changed);
    return 0;
}

/* Let go of the pointer grab Mono's X11 driver took on a mouse press (XplatUI.UngrabWindow, as
   Capture = False does; the control hears WM_CAPTURECHANGED), so that the program Execute starts
   from a press or click handler gets its own pointer input instead of the blocked caller. */
static void release_pointer(void)
{
    intptr_t hwnd = 0;
    uint8_t confined = 0;
    int32_t area[4];
    void *args[3] = { &hwnd, &confined, area }, *exc = NULL;
    if (!mono_ready()) return;
    if (!M.grabInfo) M.grabInfo = M.class_get_method_from_name(M.xplat, "GrabInfo", 3);
    if (!M.ungrabWindow) M.ungrabWindow = M.class_get_method_from_name(M.xplat, "UngrabWindow", 1);
    if (!M.grabInfo || !M.ungrabWindow) return;
    M.runtime_invoke(M.grabInfo, NULL, args, &exc);
    if (exc || !hwnd) return;
    M.runtime_invoke(M.ungrabWindow, NULL, args, &exc);
}

EXPORT int32_t SetSetupUnitStatus(int32_t status) { wr(); S.setupStatus = status; wr_end(1); return 0; }
EXPORT int32_t GetSetupUnitStatus(void) { int32_t r; rd(); r = S.setupStatus; rd_end(); return r; }

/* A program's own arguments: those Execute gave it (FZSTUB_ARGS, meant for the process whose id
   is FZSTUB_PID), else the command line after the program's .exe. */
static int command_args(char ***out)
{
    static char *copy;
    static char *list[256];
    const char *env = getenv("FZSTUB_ARGS"), *pid = getenv("FZSTUB_PID");
    int n = 0;
    if (env && pid && atoi(pid) == (int)getpid()) {
        char *save = NULL, *t;
        free(copy);
        copy = xstrdup(env);
        for (t = strtok_r(copy, " \t", &save); t && n < 256; t = strtok_r(NULL, " \t", &save)) list[n++] = t;
        *out = list;
        return n;
    }
    *out = own_args(&n, NULL);
    return n;
}

EXPORT int32_t GetCommandArg(int32_t argNo, uint16_t *argv)
{
    char **args;
    int n = command_args(&args);
    if (argNo < 0 || argNo >= n) { put16(argv, ""); return -1; }
    put16(argv, args[argNo]);
    return 0;
}

/* Runs a managed program with the mono of this process, in the same environment and working
   folder, and waits for it. 0 = it ran; -1 = no such program or it could not start. */
EXPORT int32_t Execute(const uint16_t *exeName, const uint16_t *argument)
{
    char *exe8 = u16to8(exeName), *args8 = u16to8(argument), *path, mono[4096];
    char *argv[260], *envargs, *envpid, *save = NULL, *t, **envp;
    extern char **environ;
    int n = 0, envn = 0, i, status = 0;
    ssize_t ml;
    pid_t pid;
    struct stat st;

    path = resolve_path(exe8);
    if (stat(path, &st) != 0 || !S_ISREG(st.st_mode)) { free(exe8); free(args8); free(path); return -1; }
    ml = readlink("/proc/self/exe", mono, sizeof mono - 1);
    if (ml <= 0) snprintf(mono, sizeof mono, "mono"); else mono[ml] = 0;

    argv[n++] = mono;
    argv[n++] = path;
    envargs = malloc(strlen(args8) + 32);
    sprintf(envargs, "FZSTUB_ARGS=%s", args8);
    for (t = strtok_r(args8, " \t", &save); t && n < 258; t = strtok_r(NULL, " \t", &save)) argv[n++] = t;
    argv[n] = NULL;
    envpid = malloc(64);
    strcpy(envpid, "FZSTUB_PID=0000000000");
    while (environ[envn]) envn++;
    envp = calloc(envn + 3, sizeof(char *));
    for (i = 0, n = 0; i < envn; i++)
        if (strncmp(environ[i], "FZSTUB_ARGS=", 12) && strncmp(environ[i], "FZSTUB_PID=", 11)) envp[n++] = environ[i];
    envp[n++] = envargs;
    envp[n++] = envpid;

    /* the child reports its own status; one that dies first leaves -1 */
    wr(); S.setupStatus = -1; wr_end(1);

    release_pointer();
    pid = fork();
    if (pid == 0) {
        /* only plain memory writes before exec: the child's id goes into FZSTUB_PID */
        int me = (int)getpid(), k;
        char *d = envpid + 11;
        for (k = 9; k >= 0; k--) { d[k] = (char)('0' + me % 10); me /= 10; }
        execve(mono, argv, envp);
        _exit(127);
    }
    if (pid > 0) {
        pid_t r;
        while ((r = waitpid(pid, &status, 0)) < 0 && errno == EINTR) {}
        if (r < 0) status = 0;          /* reaped elsewhere: it ran */
    }
    free(exe8); free(args8); free(path); free(envargs); free(envpid); free(envp);
    if (pid < 0) return -1;
    if (WIFEXITED(status) && WEXITSTATUS(status) == 127) return -1;
    return WIFSIGNALED(status) ? -1 : 0;
}

EXPORT const uint16_t *GetCoreRAPath(void) { init_bin_dir(); return intern16(bin_dir); }

static void usb_disk(const char *root);
EXPORT int32_t GetFzPath(int32_t kind, uint16_t *pathName)
{
    char root[4200];
    (void)kind;                          /* every kind lives under the one data folder */
    init_bin_dir();
    bin_path("FZData/", root, sizeof root);
    mkdir(root, 0777);
    usb_disk(root);                      /* P. below */
    put16(pathName, root);
    return 0;
}

EXPORT int32_t GetCoreRANo(void)
{
    int n, i;
    char **args = own_args(&n, NULL);
    for (i = 0; i < n; i++)
        if (starts_ci(args[i], "CoreRA=")) return atoi(args[i] + 7);
    return 0;
}
EXPORT int32_t SetCoreRATopWindow(int32_t coreRANo, void *hWnd)
{
    if (coreRANo >= 0 && coreRANo < 8) topWindow[coreRANo] = (intptr_t)hWnd;
    return 0;
}

/* ------------------------------------------------------------------------------------------ */
/* B. system data and profile data                                                              */

static int32_t sys_set(const uint16_t *i0, const uint16_t *i1, const uint16_t *data, int onlyAbsent)
{
    char *a = u16to8(i0), *b = u16to8(i1), *v = u16to8(data);
    int changed = 0;
    wr();
    if (!onlyAbsent || !kvs_find(&S.sys, a, b, "")) { kvs_set(&S.sys, a, b, "", v); changed = 1; }
    wr_end(changed);
    free(a); free(b); free(v);
    return 0;
}
EXPORT int32_t SetSystemData(const uint16_t *i0, const uint16_t *i1, const uint16_t *data) { return sys_set(i0, i1, data, 0); }
EXPORT int32_t AddSystemData(const uint16_t *i0, const uint16_t *i1, const uint16_t *data) { return sys_set(i0, i1, data, 1); }
EXPORT int32_t GetSystemData(const uint16_t *i0, const uint16_t *i1, uint16_t *data)
{
    char *a = u16to8(i0), *b = u16to8(i1);
    KV *e;
    int r;
    rd();
    e = kvs_find(&S.sys, a, b, "");
    put16(data, e ? e->v : "");
    r = e ? 0 : -1;
    rd_end();
    free(a); free(b);
    return r;
}

EXPORT int32_t SetProfileData0(const uint16_t *file, const uint16_t *section, const uint16_t *key, const uint16_t *data)
{
    char *f = u16to8(file), *s = u16to8(section), *k = u16to8(key), *v = u16to8(data);
    wr();
    kvs_set(&S.prof, f, s, k, v);
    wr_end(1);
    free(f); free(s); free(k); free(v);
    return 0;
}

static struct { const uint16_t **key, **val; int n, next; } cursor;
EXPORT int32_t GetProfileData0(const uint16_t *file, const uint16_t *section)
{
    char *f = u16to8(file), *s = u16to8(section);
    int i;
    rd();
    free(cursor.key); free(cursor.val);
    cursor.key = calloc(S.prof.n + 1, sizeof(uint16_t *));
    cursor.val = calloc(S.prof.n + 1, sizeof(uint16_t *));
    cursor.n = cursor.next = 0;
    for (i = 0; i < S.prof.n; i++)
        if (!strcasecmp(S.prof.e[i].k[0], f) && !strcasecmp(S.prof.e[i].k[1], s)) {
            cursor.key[cursor.n] = intern16(S.prof.e[i].k[2]);
            cursor.val[cursor.n++] = intern16(S.prof.e[i].v);
        }
    rd_end();
    free(f); free(s);
    return cursor.n;
}
EXPORT int32_t GetProfileData1(const uint16_t **key, const uint16_t **data)
{
    if (cursor.next >= cursor.n) { *key = intern16(""); *data = intern16(""); return -1; }
    *key = cursor.key[cursor.next];
    *data = cursor.val[cursor.next++];
    return 0;
}

static void writer_sys(FILE *f, const void *a) { fputs("FZSTUB-STATE 1\n", f); write_sys(f, a); }
EXPORT int32_t SaveSystemData0(void) { wr(); wr_end(1); return 0; }
EXPORT int32_t SaveSystemData(const char *fileName)
{
    char *p = resolve_path(fileName);
    int r;
    rd(); r = save_to(p, writer_sys, &S); rd_end();
    free(p);
    return r;
}
EXPORT int32_t LoadSystemData(const char *fileName)
{
    char *p = resolve_path(fileName);
    State tmp;
    int r, i;
    memset(&tmp, 0, sizeof tmp);
    r = read_state(p, &tmp);
    if (r == 0) {
        wr();
        for (i = 0; i < tmp.sys.n; i++) kvs_set(&S.sys, tmp.sys.e[i].k[0], tmp.sys.e[i].k[1], "", tmp.sys.e[i].v);
        wr_end(1);
    }
    state_free(&tmp);
    free(p);
    return r;
}

/* ------------------------------------------------------------------------------------------ */
/* C. item catalogue                                                                            */

EXPORT int32_t GetItemCount(void) { return NITEMS; }
EXPORT int32_t GetItemInfo(int32_t itemNo, int32_t kind)
{
    if (itemNo < 0 || itemNo >= NITEMS) return -1;
    return kind == 0 ? items[itemNo].kind : 0;
}
EXPORT int32_t GetItemTitle(int32_t itemNo, uint16_t *title)
{
    if (itemNo < 0 || itemNo >= NITEMS) { put16(title, ""); return -1; }
    put16(title, items[itemNo].title);
    return 0;
}
EXPORT int32_t GetItemIdent(int32_t itemNo, uint16_t *ident)
{
    if (itemNo < 0 || itemNo >= NITEMS) { put16(ident, ""); return -1; }
    put16(ident, items[itemNo].ident);
    return 0;
}

/* ------------------------------------------------------------------------------------------ */
/* D. units of the current scene                                                                */

static int32_t unit_text(int s, int u, uint16_t *out, int title)
{
    Unit *x;
    rd();
    x = unit_at(s, u);
    put16(out, x ? (title ? x->title : x->ident) : "");
    rd_end();
    return x ? 0 : -1;
}
EXPORT int32_t GetUnitTitle(int32_t unitNo, uint16_t *t) { return unit_text(-1, unitNo, t, 1); }
EXPORT int32_t GetUnitItemIdent(int32_t unitNo, uint16_t *t) { return unit_text(-1, unitNo, t, 0); }
EXPORT int32_t GetUnitTitle2(int32_t sceneNo, int32_t unitNo, uint16_t *t) { return unit_text(sceneNo, unitNo, t, 1); }
EXPORT int32_t GetUnitItemIdent2(int32_t sceneNo, int32_t unitNo, uint16_t *t) { return unit_text(sceneNo, unitNo, t, 0); }

EXPORT int32_t SetUnitTitle(int32_t unitNo, const uint16_t *title)
{
    char *t = u16to8(title);
    Unit *u;
    wr();
    u = cur_unit(unitNo);
    if (u) set_str(&u->title, t);
    wr_end(u != NULL);
    free(t);
    return u ? 0 : -1;
}

EXPORT int32_t GetUnitInfo(int32_t unitNo, int32_t kind)
{
    Unit *u;
    int r = -1, item;
    rd();
    u = cur_unit(unitNo);
    if (u) {
        item = item_find(u->ident);
        r = kind == 0 ? (item >= 0 ? items[item].kind : -1) : kind == 4 ? u->nf : 0;
    }
    rd_end();
    return r;
}

EXPORT int32_t GetUnitCount(void) { int r; rd(); r = scene_at(-1)->nu; rd_end(); return r; }

EXPORT int32_t InsertUnit(int32_t unitNo, const char *itemIdent)
{
    int item = item_find(itemIdent ? itemIdent : "");
    Scene *sc;
    if (item < 0) return -1;
    wr();
    sc = scene_at(-1);
    if (unitNo < 0 || unitNo > sc->nu) { wr_end(0); return -1; }
    unit_new(scene_insert(sc, unitNo), item);
    wr_end(1);
    return 0;
}

EXPORT int32_t AssignUnit(int32_t unitNo, const char *itemIdent)
{
    int item = item_find(itemIdent ? itemIdent : "");
    Unit *u;
    if (item < 0) return -1;
    wr();
    u = cur_unit(unitNo);
    if (u) { unit_free(u); unit_new(u, item); }
    wr_end(u != NULL);
    return u ? 0 : -1;
}

EXPORT int32_t DeleteUnit(int32_t unitNo)
{
    Scene *sc;
    int ok;
    wr();
    sc = scene_at(-1);
    ok = unitNo >= 0 && unitNo < sc->nu;
    if (ok) {
        unit_free(&sc->u[unitNo]);
        memmove(&sc->u[unitNo], &sc->u[unitNo + 1], (sc->nu - unitNo - 1) * sizeof(Unit));
        sc->nu--;
    }
    wr_end(ok);
    return ok ? 0 : -1;
}

/* mode 1 inserts the copy at dest (the others move down); any other mode overwrites dest */
static int32_t copy_unit(int srcScene, int src, int dest, int mode)
{
    Unit *from, copy, *to;
    Scene *sc;
    wr();
    from = unit_at(srcScene, src);
    sc = scene_at(-1);
    if (!from || dest < 0 || dest > sc->nu) { wr_end(0); return -1; }
    unit_copy(&copy, from);
    if (mode == 1 || dest == sc->nu) to = scene_insert(sc, dest);
    else { to = &sc->u[dest]; unit_free(to); }
    *to = copy;
    wr_end(1);
    return 0;
}
EXPORT int32_t CopyUnit(int32_t src, int32_t dest, int32_t mode) { return copy_unit(-1, src, dest, mode); }
EXPORT int32_t CopyUnit2(int32_t srcScene, int32_t src, int32_t dest, int32_t mode) { return copy_unit(srcScene, src, dest, mode); }

EXPORT int32_t MoveUnit(int32_t src, int32_t dest)
{
    Scene *sc;
    Unit u;
    int ok;
    wr();
    sc = scene_at(-1);
    ok = src >= 0 && src < sc->nu && dest >= 0 && dest < sc->nu;
    if (ok && src != dest) {
        u = sc->u[src];
        if (src < dest) memmove(&sc->u[src], &sc->u[src + 1], (dest - src) * sizeof(Unit));
        else memmove(&sc->u[dest + 1], &sc->u[dest], (src - dest) * sizeof(Unit));
        sc->u[dest] = u;
    }
    wr_end(ok);
    return ok ? 0 : -1;
}

/* ------------------------------------------------------------------------------------------ */
/* E. unit data (by ident and by number "#<n>") and figures                                    */

static int32_t unit_command(Unit *u, const char *key, const double *num, const char *str);   /* Q. below */
static int32_t data_set(int unitNo, const char *key, const double *num, const char *str)
{
    Unit *u;
    int32_t r = -1;
    wr();
    u = cur_unit(unitNo);
    if (u) {
        Data *d = data_get(u, key);
        d->isStr = str != NULL;
        if (str) set_str(&d->str, str);
        else { free(d->str); d->str = NULL; d->num = *num; }
        r = unit_command(u, key, num, str);
    }
    wr_end(u != NULL);
    return r;
}
static int32_t data_num(int unitNo, const char *key, double *out)
{
    Unit *u;
    Data *d = NULL;
    rd();
    u = cur_unit(unitNo);
    if (u) d = data_find(u, key);
    *out = !d ? 0 : d->isStr ? parse_num(d->str, NULL) : d->num;
    rd_end();
    return u ? 0 : -1;
}
static int32_t data_text(int unitNo, const char *key, uint16_t *out)
{
    Unit *u;
    Data *d = NULL;
    char num[64] = "";
    rd();
    u = cur_unit(unitNo);
    if (u) d = data_find(u, key);
    if (d && !d->isStr) fmt_num(num, sizeof num, d->num);
    put16(out, !d ? "" : d->isStr ? d->str : num);
    rd_end();
    return u ? 0 : -1;
}
static char *no_key(int dataNo) { char *k = malloc(16); snprintf(k, 16, "#%d", dataNo); return k; }

EXPORT int32_t SetUnitDataN(int32_t unitNo, int32_t dataNo, double data)
{ char *k = no_key(dataNo); int r = data_set(unitNo, k, &data, NULL); free(k); return r; }
EXPORT int32_t SetUnitDataN2(int32_t unitNo, const uint16_t *ident, double data)
{ char *k = u16to8(ident); int r = data_set(unitNo, k, &data, NULL); free(k); return r; }
EXPORT int32_t SetUnitDataS(int32_t unitNo, int32_t dataNo, const uint16_t *data)
{ char *k = no_key(dataNo), *v = u16to8(data); int r = data_set(unitNo, k, NULL, v); free(k); free(v); return r; }
EXPORT int32_t SetUnitDataS2(int32_t unitNo, const uint16_t *ident, const uint16_t *data)
{ char *k = u16to8(ident), *v = u16to8(data); int r = data_set(unitNo, k, NULL, v); free(k); free(v); return r; }
EXPORT int32_t GetUnitDataN(int32_t unitNo, int32_t dataNo, double *data)
{ char *k = no_key(dataNo); int r = data_num(unitNo, k, data); free(k); return r; }
static double execute_sampling(int unitNo);      /* Q. below */
static double disabled_areas(int unitNo);
static int figure_type(int unitNo, const char *key, double *out);
static int region_kind(int unitNo, const char *key, double *out);
static void model_figure(Unit *u, int figureNo);
static int item_kind(const Fig *f, int item);
EXPORT int32_t GetUnitDataN2(int32_t unitNo, const uint16_t *ident, double *data)
{
    char *k = u16to8(ident);
    int r = 0;
    if (!strcasecmp(k, "executeSampling")) *data = execute_sampling(unitNo);
    else if (!strcasecmp(k, "DisableAreaCount")) *data = disabled_areas(unitNo);
    else if (!figure_type(unitNo, k, data) && !region_kind(unitNo, k, data)) r = data_num(unitNo, k, data);
    free(k);
    return r;
}
EXPORT int32_t GetUnitDataS(int32_t unitNo, int32_t dataNo, uint16_t *data)
{ char *k = no_key(dataNo); int r = data_text(unitNo, k, data); free(k); return r; }
static int code_text(int unitNo, const char *key, uint16_t *out);    /* Q. below */
EXPORT int32_t GetUnitDataS2(int32_t unitNo, const uint16_t *ident, uint16_t *data)
{ char *k = u16to8(ident); int r = code_text(unitNo, k, data) ? 0 : data_text(unitNo, k, data); free(k); return r; }

/* Figures: the caller copies its words into the block without telling their number; word 0
   holds the record's byte length in its low 16 bits, so a block of 64 KiB holds any record. */
#define FIG_BLOCK 65536
static int32_t *figBlock;
EXPORT void *SetUnitFigure0(int32_t *commDataOffset)
{
    if (!figBlock) figBlock = low_alloc(FIG_BLOCK + 64);
    if (figBlock) memset(figBlock, 0, FIG_BLOCK + 64);
    if (commDataOffset) *commDataOffset = 0;
    return figBlock;
}
EXPORT int32_t SetUnitFigure1(int32_t unitNo, int32_t figureNo, void *commData, int32_t offset)
{
    int32_t *w;
    int n, last = 0, i, max = FIG_BLOCK / 4;
    Unit *u;
    if (!commData) return -1;
    w = (int32_t *)((char *)commData + offset);
    for (i = 0; i < max; i++) if (w[i]) last = i + 1;
    n = ((w[0] & 0xFFFF) + 3) / 4;
    if (n < last) n = last;
    if (n < 1) n = 1;
    if (n > max) n = max;
    wr();
    u = cur_unit(unitNo);
    if (u) { fig_set(fig_get(u, figureNo), w, n); model_figure(u, figureNo); }
    wr_end(u != NULL);
    return u ? 0 : -1;
}
EXPORT int32_t GetUnitFigure0(int32_t unitNo, int32_t figureNo, int32_t *type, int32_t *figureSize, void **commData)
{
    Unit *u;
    Fig *f = NULL;
    int32_t zero = 0, *w = &zero, n = 1;
    int32_t *block;
    rd();
    u = cur_unit(unitNo);
    if (u) f = fig_find(u, figureNo);
    if (f && f->n > 0) { w = f->w; n = f->n; }      /* a figure never set is one word 0 */
    block = low_alloc(n * sizeof(int32_t));
    if (block) memcpy(block, w, n * sizeof(int32_t));
    if (type) *type = item_kind(f, 0);                /* the kind of its first item, as FigureKind takes it */
    if (figureSize) *figureSize = block ? n * 4 : 0;
    if (commData) *commData = block;
    rd_end();
    return u ? 0 : -1;
}
EXPORT int32_t GetUnitFigure1(void *commData) { low_free(commData); return 0; }

EXPORT int32_t CopyUnitFigure(int32_t srcScene, int32_t srcUnit, int32_t srcFig, int32_t destUnit, int32_t destFig)
{
    Unit *from, *to;
    Fig *f;
    wr();
    from = unit_at(srcScene, srcUnit);
    to = cur_unit(destUnit);
    f = from ? fig_find(from, srcFig) : NULL;
    if (f && to) {
        int n = f->n;
        int32_t *w = malloc((n ? n : 1) * sizeof(int32_t));
        memcpy(w, f->w, n * sizeof(int32_t));
        fig_set(fig_get(to, destFig), w, n);
        free(w);
    }
    wr_end(f && to);
    return (f && to) ? 0 : -1;
}
/* models are not kept apart from the unit; the call only checks both units exist */
EXPORT int32_t CopyUnitModel(int32_t srcScene, int32_t srcUnit, int32_t srcModel, int32_t destUnit, int32_t destModel)
{
    int ok;
    (void)srcModel; (void)destModel;
    rd(); ok = unit_at(srcScene, srcUnit) && cur_unit(destUnit); rd_end();
    return ok ? 0 : -1;
}

/* ------------------------------------------------------------------------------------------ */
/* F. text data: <build folder>/Text/<ident>.txt holds "key=value" lines (UTF-8) when present  */

typedef struct Table { struct Table *next; char *ident; KVS text; } Table;
static Table *tables;
static pthread_mutex_t table_mu = PTHREAD_MUTEX_INITIALIZER;

EXPORT void *OpenTextData(const void *ident)
{
    char *id = either_to8(ident), path[4400];
    Table *t;
    pthread_mutex_lock(&table_mu);
    for (t = tables; t; t = t->next)
        if (!strcasecmp(t->ident, id)) break;
    if (!t) {
        FILE *f;
        t = calloc(1, sizeof *t);
        t->ident = xstrdup(id);
        init_bin_dir();
        snprintf(path, sizeof path, "%sText/%s.txt", bin_dir, id);
        f = fopen(path, "r");
        if (f) {
            char *line = NULL, *eq;
            size_t cap = 0;
            while (getline(&line, &cap, f) > 0) {
                line[strcspn(line, "\r\n")] = 0;
                if ((eq = strchr(line, '='))) { *eq = 0; kvs_set(&t->text, line, "", "", eq + 1); }
            }
            free(line);
            fclose(f);
        }
        t->next = tables;
        tables = t;
    }
    pthread_mutex_unlock(&table_mu);
    free(id);
    return t;
}
EXPORT int32_t CloseTextData(void *handle) { (void)handle; return 0; }   /* tables stay open */
EXPORT const uint16_t *GetText(void *handle, const uint16_t *textIdent)
{
    char *key = u16to8(textIdent);
    const uint16_t *r;
    KV *e = NULL;
    pthread_mutex_lock(&table_mu);
    if (handle) e = kvs_find(&((Table *)handle)->text, key, "", "");
    r = intern16(e && e->v[0] ? e->v : key);
    pthread_mutex_unlock(&table_mu);
    free(key);
    return r;
}

/* ------------------------------------------------------------------------------------------ */
/* G. scenes, scene groups, saving and loading                                                  */

static int flow_shown(void);             /* P. below */
static void scene_events(void)
{
    post_event(EV_SCENECHANGE, 0);
    flow_shown();
    post_event(EV_MEASUREINIT, 0);
}

EXPORT int32_t ChangeSceneGroup(int32_t groupNo, int32_t sceneNo)
{
    int ok = groupNo >= 0 && groupNo < NGROUP && sceneNo >= 0 && sceneNo < NSCENE;
    wr();
    if (ok) { S.curG = groupNo; S.curS = sceneNo; }
    wr_end(ok);
    if (ok) scene_events();
    return ok ? 0 : -1;
}
EXPORT int32_t ChangeScene(int32_t sceneNo)
{
    int ok = sceneNo >= 0 && sceneNo < NSCENE;
    wr();
    if (ok) S.curS = sceneNo;
    wr_end(ok);
    if (ok) scene_events();
    return ok ? 0 : -1;
}
EXPORT int32_t ClearSceneGroup(int32_t groupNo)
{
    Group *g;
    wr();
    g = group_at(groupNo);
    if (g) group_default(g, (int)(g - S.g));
    wr_end(g != NULL);
    return g ? 0 : -1;
}
EXPORT int32_t CopySceneGroup(int32_t src, int32_t dest)
{
    Group *a, *b;
    wr();
    a = group_at(src); b = group_at(dest);
    if (a && b && a != b) group_copy(b, a);
    wr_end(a && b);
    return (a && b) ? 0 : -1;
}
EXPORT int32_t SetSceneGroupTitle(int32_t groupNo, const char *title)
{
    Group *g;
    wr();
    g = group_at(groupNo);
    if (g) set_str(&g->title, title);
    wr_end(g != NULL);
    return g ? 0 : -1;
}
EXPORT int32_t GetSceneGroupTitle(int32_t groupNo, uint16_t *title)
{
    Group *g;
    rd(); g = group_at(groupNo); put16(title, g ? g->title : ""); rd_end();
    return g ? 0 : -1;
}
EXPORT int32_t GetSceneGroupCount(void) { return NGROUP; }
EXPORT int32_t GetSceneGroupNo(void) { int r; rd(); r = S.curG; rd_end(); return r; }
EXPORT int32_t ClearScene(int32_t sceneNo)
{
    Scene *sc;
    wr();
    sc = scene_at(sceneNo);
    if (sc) scene_default(sc, sceneNo == -1 ? S.curS : sceneNo);
    wr_end(sc != NULL);
    return sc ? 0 : -1;
}
EXPORT int32_t CopyScene(int32_t src, int32_t dest)
{
    Scene *a, *b;
    wr();
    a = scene_at(src); b = scene_at(dest);
    if (a && b && a != b) scene_copy(b, a);
    wr_end(a && b);
    return (a && b) ? 0 : -1;
}

static int32_t scene_set(int sceneNo, const char *value, int field)
{
    Scene *sc;
    wr();
    sc = scene_at(sceneNo);
    if (sc) set_str(field == 0 ? &sc->title : field == 1 ? &sc->maker : &sc->desc, value);
    wr_end(sc != NULL);
    return sc ? 0 : -1;
}
static int32_t scene_get(int sceneNo, uint16_t *out, int field)
{
    Scene *sc;
    rd();
    sc = scene_at(sceneNo);
    put16(out, !sc ? "" : field == 0 ? sc->title : field == 1 ? sc->maker : sc->desc);
    rd_end();
    return sc ? 0 : -1;
}
EXPORT int32_t SetSceneTitle(int32_t s, const char *v) { return scene_set(s, v, 0); }
EXPORT int32_t GetSceneTitle(int32_t s, uint16_t *v) { return scene_get(s, v, 0); }
EXPORT int32_t SetSceneMaker(int32_t s, const char *v) { return scene_set(s, v, 1); }
EXPORT int32_t GetSceneMaker(int32_t s, uint16_t *v) { return scene_get(s, v, 1); }
EXPORT int32_t SetSceneDescription(int32_t s, const char *v) { return scene_set(s, v, 2); }
EXPORT int32_t GetSceneDescription(int32_t s, uint16_t *v) { return scene_get(s, v, 2); }
EXPORT int32_t GetSceneCount(void) { return NSCENE; }
EXPORT int32_t GetSceneNo(void) { int r; rd(); r = S.curS; rd_end(); return r; }

typedef struct { const Group *g; const Scene *sc; int no; } Part;
static void writer_group(FILE *f, const void *a) { const Part *p = a; fputs("FZSTUB-STATE 1\n", f); write_group(f, p->g, p->no); }
static void writer_scene(FILE *f, const void *a) { const Part *p = a; fputs("FZSTUB-STATE 1\n", f); write_scene(f, p->sc, p->no); }

EXPORT int32_t SaveSceneGroup0(void) { wr(); wr_end(1); return 0; }
EXPORT int32_t SaveSceneGroup(int32_t groupNo, const char *fileName)
{
    char *p = resolve_path(fileName);
    Part part;
    int r = -1;
    rd();
    part.g = group_at(groupNo);
    part.no = part.g ? (int)(part.g - S.g) : 0;
    if (part.g) r = save_to(p, writer_group, &part);
    rd_end();
    free(p);
    return r;
}
EXPORT int32_t SaveScene(int32_t sceneNo, const char *fileName)
{
    char *p = resolve_path(fileName);
    Part part;
    int r = -1;
    rd();
    part.sc = scene_at(sceneNo);
    part.no = sceneNo == -1 ? S.curS : sceneNo;
    if (part.sc) r = save_to(p, writer_scene, &part);
    rd_end();
    free(p);
    return r;
}
EXPORT int32_t LoadSceneGroup(int32_t groupNo, const char *fileName)
{
    char *p = resolve_path(fileName);
    State tmp;
    Group *g;
    int r, current = 0;
    memset(&tmp, 0, sizeof tmp);
    r = read_state(p, &tmp);
    wr();
    g = group_at(groupNo);
    if (r == 0 && g && tmp.lastGroup) { group_copy(g, tmp.lastGroup); current = g == &S.g[S.curG]; }
    else r = -1;
    wr_end(r == 0);
    state_free(&tmp);
    free(p);
    if (current) scene_events();
    return r;
}
EXPORT int32_t LoadScene(int32_t sceneNo, const char *fileName)
{
    char *p = resolve_path(fileName);
    State tmp;
    Scene *sc;
    int r, current = 0;
    memset(&tmp, 0, sizeof tmp);
    r = read_state(p, &tmp);
    wr();
    sc = scene_at(sceneNo);
    if (r == 0 && sc && tmp.lastScene) { scene_copy(sc, tmp.lastScene); current = sc == scene_at(-1); }
    else r = -1;
    wr_end(r == 0);
    state_free(&tmp);
    free(p);
    if (current) scene_events();
    return r;
}
EXPORT int32_t SaveBackupData(const char *fileName)
{
    char *p = resolve_path(fileName);
    int r;
    rd(); r = save_to(p, writer_state, &S); rd_end();
    free(p);
    return r;
}
EXPORT int32_t LoadBackupData(const char *fileName)
{
    char *p = resolve_path(fileName);
    State tmp;
    int r;
    memset(&tmp, 0, sizeof tmp);
    state_seed(&tmp);
    r = read_state(p, &tmp);
    wr();
    if (r == 0) { state_free(&S); S = tmp; fix_current(); } else state_free(&tmp);
    wr_end(r == 0);
    free(p);
    if (r == 0) scene_events();
    return r;
}
EXPORT int32_t SaveData(void) { wr(); wr_end(1); return 0; }
EXPORT int32_t ClearSettingData(void)
{
    int g;
    wr();
    for (g = 0; g < NGROUP; g++) group_default(&S.g[g], g);
    S.curG = S.curS = 0;
    wr_end(1);
    scene_events();
    return 0;
}

/* ------------------------------------------------------------------------------------------ */
/* H. measurement, judges, timer                                                                */

EXPORT void StartTimer(double *start) { if (start) *start = now_ms(); }
EXPORT void GetTimer(double start, double *t) { if (t) *t = now_ms() - start; }

/* the measured value of <name> by the rule at the top of this file: the unit's data <name> when it
   has one, else the middle of [lo, hi] */
static double measured(Unit *u, const char *name, double lo, double hi)
{
    Data *val = data_find(u, name);
    return !val ? (lo + hi) / 2 : val->isStr ? parse_num(val->str, NULL) : val->num;
}

/* the judgement rule written at the top of this file */
static int judge_unit(Unit *u)
{
    int i, conditions = 0, ng = 0;
    for (i = 0; i < u->nd; i++) {
        Data *lo = &u->d[i], *hi;
        char key[512];
        double v;
        if (lo->isStr || !starts_ci(lo->key, "lower") || !lo->key[5]) continue;
        snprintf(key, sizeof key, "upper%s", lo->key + 5);
        hi = data_find(u, key);
        if (!hi || hi->isStr) continue;
        conditions++;
        v = measured(u, lo->key + 5, lo->num, hi->num);
        if (v < lo->num || v > hi->num) ng = 1;
    }
    return ng ? -1 : conditions ? 1 : 0;
}

/* The image log: by the image-logging condition of 054 LoggingSettingForm (system data "PanDA"
   "ImageLogging": 0 none, 1 NG only, 2 all) the measured image, blank as ScreenCapture writes one,
   is logged as FZData/RAMDisk/LogImage<n>.bmp (n the log count) and recorded as the last logged file. */
EXPORT int32_t ScreenCapture(const uint16_t *fileName);    /* P. below */
static void log_image(int total)
{
    KV *e = kvs_find(&S.sys, "PanDA", "ImageLogging", "");
    int condition = e ? atoi(e->v) : 0;
    char file[4300], name[32];
    uint16_t file16[4300];
    if (condition != 2 && !(condition == 1 && total == -1)) return;
    if (S.logCount < IMAGE_LOG_MAX) S.logCount++;
    init_bin_dir();
    mkdir(bin_path("FZData", file, sizeof file), 0777);
    mkdir(bin_path("FZData/RAMDisk", file, sizeof file), 0777);
    snprintf(name, sizeof name, "FZData/RAMDisk/LogImage%03d.bmp", S.logCount);
    u8to16(bin_path(name, file, sizeof file), file16, sizeof file16 / 2);
    if (ScreenCapture(file16) == 0) set_str(&S.logFile, file);
}

static int32_t measure(void)
{
    Scene *sc;
    double t0 = now_ms();
    int i, total = 1, nu;
    wr();
    sc = scene_at(-1);
    for (i = 0; i < sc->nu; i++) {
        sc->u[i].judge = judge_unit(&sc->u[i]);
        if (sc->u[i].judge < 0) total = -1;
    }
    nu = sc->nu;
    S.totalJudge = total;
    S.measureTime = (int)(now_ms() - t0 + 0.999);
    if (S.measureTime < 1) S.measureTime = 1;
    log_image(total);
    wr_end(1);
    for (i = 0; i < nu; i++) post_event(EV_MEASUREPROC, i);
    post_event(EV_MEASUREOUT, 0);
    post_event(EV_MEASUREDISP, 0);
    return 0;
}

EXPORT int32_t Measure(int32_t wait) { (void)wait; return measure(); }
EXPORT int32_t ReMeasure0(int32_t preImageNo, int32_t wait) { (void)preImageNo; (void)wait; return measure(); }
EXPORT int32_t ReMeasure1(const char *fileName, int32_t wait)
{
    (void)wait;
    if (fileName && fileName[0]) {
        char *p = resolve_path(fileName);
        int found = access(p, R_OK) == 0;
        free(p);
        if (!found) return -1;
    }
    return measure();
}
static void measure_restart(void);      /* P. below */
EXPORT int32_t MeasureStart(void) { wr(); S.running = 1; wr_end(1); measure_restart(); return 0; }
EXPORT int32_t MeasureStop(void) { wr(); S.running = 0; wr_end(1); return 0; }
EXPORT int32_t SetMeasureOut(int32_t mode) { wr(); S.measureOut = mode; wr_end(1); return 0; }
EXPORT int32_t GetMeasureOut(void) { int r; rd(); r = S.measureOut; rd_end(); return r; }
EXPORT int32_t ClearMeasureData(int32_t unitNo)
{
    Scene *sc;
    int i;
    wr();
    sc = scene_at(-1);
    for (i = 0; i < sc->nu; i++)
        if (unitNo == -1 || unitNo == i) sc->u[i].judge = 0;
    if (unitNo == -1) S.totalJudge = 0;
    wr_end(1);
    return 0;
}
EXPORT int32_t GetUnitJudge(int32_t unitNo) { Unit *u; int r; rd(); u = cur_unit(unitNo); r = u ? u->judge : 0; rd_end(); return r; }
EXPORT int32_t GetTotalJudge(void) { int r; rd(); r = S.totalJudge; rd_end(); return r; }
EXPORT int32_t GetMeasureTime(void) { int r; rd(); r = S.measureTime; rd_end(); return r; }

/* ------------------------------------------------------------------------------------------ */
/* I. images and display windows: recorded, nothing is drawn                                   */

/* 2 (colour) when camera 0 has a colour mode (camera information 10), else 1 (mono); the image is camera 0's size */
EXPORT int32_t GetImageFormat(int32_t unitNo, int32_t imageNo)
{ (void)unitNo; (void)imageNo; return dev_info("caminfo", 0, 10, 0) ? 2 : 1; }
EXPORT int32_t GetImageSize2(int32_t unitNo, int32_t imageNo, int32_t *x, int32_t *y)
{
    (void)unitNo; (void)imageNo;
    if (x) *x = dev_info("caminfo", 0, 11, 640);       /* camera 0's resolution */
    if (y) *y = dev_info("caminfo", 0, 12, 480);
    return 0;
}
EXPORT int32_t ImageUpdate(void) { return 0; }
EXPORT int32_t RefreshImageWindow(void *handle) { (void)handle; return 0; }
EXPORT int32_t SetupDisp(void *hwnd, int32_t unitNo, int32_t subNo, double *mag, int32_t ox, int32_t oy)
{
    (void)hwnd; (void)unitNo; (void)subNo; (void)ox; (void)oy;
    if (mag && *mag <= 0) *mag = 1.0;
    return 0;
}
EXPORT int32_t SetupDispThrough(void *hwnd, int32_t unitNo) { (void)hwnd; (void)unitNo; return 0; }
EXPORT int32_t SetImageWindow0(int32_t windowNo, void *handle)
{
    int i;
    if (windowNo == -1) { for (i = 0; i < 16; i++) imageWin[i].hwnd = (intptr_t)handle; return 0; }
    if (windowNo < 0 || windowNo >= 16) return -1;
    imageWin[windowNo].hwnd = (intptr_t)handle;
    return 0;
}
EXPORT int32_t SetImageWindow(int32_t windowNo, int32_t x, int32_t y, int32_t w, int32_t h, int32_t unitNo, int32_t subNo,
                              double mag, int32_t ox, int32_t oy, int32_t update, int32_t visible)
{
    ImageWin *iw;
    if (windowNo < 0 || windowNo >= 16) return -1;
    iw = &imageWin[windowNo];
    iw->x = x; iw->y = y; iw->w = w; iw->h = h; iw->unit = unitNo; iw->sub = subNo;
    iw->mag = mag; iw->ox = ox; iw->oy = oy; iw->update = update; iw->visible = visible;
    return 0;
}
EXPORT int32_t GetImageWindow(int32_t windowNo, int32_t *x, int32_t *y, int32_t *w, int32_t *h, int32_t *unitNo, int32_t *subNo,
                              double *mag, int32_t *ox, int32_t *oy, int32_t *update, int32_t *visible)
{
    ImageWin *iw;
    if (windowNo < 0 || windowNo >= 16) return -1;
    iw = &imageWin[windowNo];
    *x = iw->x; *y = iw->y; *w = iw->w; *h = iw->h; *unitNo = iw->unit; *subNo = iw->sub;
    *mag = iw->mag > 0 ? iw->mag : 1.0; *ox = iw->ox; *oy = iw->oy; *update = iw->update; *visible = iw->visible;
    return 0;
}
EXPORT int32_t SetTextWindow0(void *handle) { textWin.hwnd = (intptr_t)handle; return 0; }
EXPORT int32_t SetTextWindow(int32_t unitNo, int32_t subNo, int32_t update, int32_t visible)
{
    textWin.unit = unitNo; textWin.sub = subNo; textWin.update = update; textWin.visible = visible;
    return 0;
}
EXPORT int32_t GetTextWindow(int32_t *unitNo, int32_t *subNo, int32_t *update, int32_t *visible)
{
    *unitNo = textWin.unit; *subNo = textWin.sub; *update = textWin.update; *visible = textWin.visible;
    return 0;
}
EXPORT int32_t SetJudgeWindow(void *handle, int32_t x, int32_t y, int32_t font)
{ judgeWin.hwnd = (intptr_t)handle; judgeWin.x = x; judgeWin.y = y; judgeWin.font = font; return 0; }
EXPORT int32_t SetTimeWindow(void *handle, int32_t x, int32_t y, int32_t font)
{ timeWin.hwnd = (intptr_t)handle; timeWin.x = x; timeWin.y = y; timeWin.font = font; return 0; }
EXPORT int32_t RefreshTextWindow(void) { return 0; }
EXPORT int32_t RefreshJudgeWindow(void) { return 0; }
EXPORT int32_t RefreshTimeWindow(void) { return 0; }

/* ------------------------------------------------------------------------------------------ */
/* J. image log, files, capture                                                                 */

EXPORT int32_t GetImageLogInfo(int32_t kind) { int r; rd(); r = kind == 0 ? IMAGE_LOG_MAX : S.logCount; rd_end(); return r; }
EXPORT int32_t ClearImageLogCount(void) { wr(); S.logCount = 0; wr_end(1); return 0; }
EXPORT int32_t GetImageLogFile(uint16_t *fileName, int32_t maxLength)
{
    rd();
    if (fileName && maxLength > 0) u8to16(S.logFile, fileName, maxLength < BUF ? maxLength : BUF);
    rd_end();
    return 0;
}
EXPORT int32_t ImageLogging(const uint16_t *fileName)
{
    char *f = u16to8(fileName);
    wr(); set_str(&S.logFile, f); wr_end(1);
    free(f);
    return 0;
}
EXPORT int32_t CopyImageFile(const char *src, const char *dest)
{
    char *a = resolve_path(src), *b = resolve_path(dest), buf[65536];
    FILE *in = fopen(a, "rb"), *out = in ? fopen(b, "wb") : NULL;
    size_t n;
    int r = (in && out) ? 0 : -1;
    while (in && out && (n = fread(buf, 1, sizeof buf, in)) > 0)
        if (fwrite(buf, 1, n, out) != n) r = -1;
    if (in) fclose(in);
    if (out && fclose(out) != 0) r = -1;
    free(a); free(b);
    return r;
}
EXPORT int32_t SaveImage(int32_t preImageNo, const char *fileName) { (void)preImageNo; (void)fileName; return 0; }

/* ------------------------------------------------------------------------------------------ */
/* K. event registration                                                                        */

static void start_error_poller(void);     /* P. below */
static void flow_forget(void);
EXPORT int32_t AddEventWindow(int32_t kind, void *handle)
{
    int i, fresh = 1;
    void *dom = NULL;
    if (kind < 0 || kind > 7) return -1;
    mono_ready();
    if (M.ok) dom = M.domain_get();
    pthread_mutex_lock(&reg_mu);
    for (i = 0; i < nregs; i++)                 /* once per (kind, window); the newest comes last */
        if (regs[i].kind == kind && regs[i].hwnd == (intptr_t)handle) {
            memmove(&regs[i], &regs[i + 1], (nregs - i - 1) * sizeof(Reg));
            nregs--;
            fresh = 0;
            break;
        }
    if (nregs == 256) { memmove(&regs[0], &regs[1], 255 * sizeof(Reg)); nregs--; }
    regs[nregs].kind = kind;
    regs[nregs].hwnd = (intptr_t)handle;
    regs[nregs].domain = dom;
    nregs++;
    if (kind == EV_SERIALCOMMAND || kind == EV_PARALLELCOMMAND) start_poller(&inputPoller);
    pthread_mutex_unlock(&reg_mu);
    if (kind == EV_ERRORPROC) start_error_poller();
    if (kind == EV_MEASUREINIT && fresh) flow_forget();
    return 0;
}
EXPORT int32_t RemoveEventWindow(int32_t kind, void *handle) { reg_drop(kind, (intptr_t)handle); return 0; }
/* messages are queued by Mono; each event is posted once, so there is nothing to drop */
EXPORT int32_t DeleteMessage(uint32_t message) { (void)message; return 0; }

/* ------------------------------------------------------------------------------------------ */
/* L. camera, system, memory information                                                        */

EXPORT int32_t GetCameraInfo2(int32_t cameraNo, int32_t kind, int32_t multiLineNo)
{
    (void)multiLineNo;
    return dev_info("caminfo", cameraNo, kind, kind == 11 ? 640 : kind == 12 ? 480 : 0);  /* ResolutionX, ResolutionY */
}
EXPORT int32_t GetCameraType(int32_t cameraNo, int32_t multiLineNo, uint16_t *type)
{ (void)cameraNo; (void)multiLineNo; put16(type, "Stand-in"); return 0; }
/* one camera: ids from +4, vendors 3072 bytes later, models another 3072; records 512 bytes apart */
EXPORT int32_t GetCameraList0(int32_t *count, void **commData)
{
    char *block = low_alloc(4 + 3 * 3072);
    if (!block) { *count = 0; *commData = NULL; return -1; }
    memset(block, 0, 4 + 3 * 3072);
    u8to16("0", (uint16_t *)(block + 4), 256);
    u8to16("Stand-in", (uint16_t *)(block + 4 + 3072), 256);
    u8to16("Stand-in", (uint16_t *)(block + 4 + 6144), 256);
    *count = 1;
    *commData = block;
    return 0;
}
EXPORT int32_t GetCameraList1(void *commData) { low_free(commData); return 0; }
EXPORT int32_t GetMemoryInfo(int32_t kind) { (void)kind; return 256 * 1024 * 1024; }
EXPORT int32_t GetMemoryInfo2(int32_t kind) { (void)kind; return 256 * 1024 * 1024; }
/* unless the state says otherwise, a controller with the STEP input: FPGA version (kind 11) 200; 0 for every other kind */
EXPORT int32_t GetSystemInfo2(int32_t kind) { return dev_info("sysinfo", kind, -1, kind == 11 ? 200 : 0); }
EXPORT int32_t GetApplicationVersion(int32_t kind, uint16_t *info) { (void)kind; put16(info, "0.0.0"); return 0; }

/* ------------------------------------------------------------------------------------------ */
/* M. I/O                                                                                       */

EXPORT int32_t pioPutCtrl(int32_t kind, int32_t data) { (void)kind; (void)data; return 0; }
EXPORT int32_t pioPutAll(int32_t data) { (void)data; return 0; }
EXPORT int32_t IoInitialize(const uint16_t *ioIdent) { (void)ioIdent; return 0; }
EXPORT int32_t SendData(const uint16_t *ioIdent, const void *data, int32_t size, const void *param, int32_t paramSize)
{ (void)ioIdent; (void)data; (void)size; (void)param; (void)paramSize; return 0; }
EXPORT int32_t ReceiveData0(const uint16_t *ioIdent, void **commData, int32_t *inputSize, const void *param, int32_t paramSize)
{
    (void)ioIdent; (void)param; (void)paramSize;
    *commData = low_alloc(4);           /* nothing was received */
    *inputSize = 0;
    return 0;
}
EXPORT int32_t ReceiveData1(void *commData) { low_free(commData); return 0; }
EXPORT int32_t SendString(const uint16_t *ioIdent, const uint16_t *text)
{
    char *a = u16to8(ioIdent), *b = u16to8(text);
    reply("SendString %s %s", a, b);
    free(a); free(b);
    return 0;
}
static int32_t port_put(const uint16_t *ioIdent, const char *port, long value)
{
    char *a = u16to8(ioIdent), v[32];
    snprintf(v, sizeof v, "%ld", value);
    wr(); kvs_set(&S.port, a, port, "", v); wr_end(1);
    free(a);
    return 0;
}
static long port_get(const uint16_t *ioIdent, const char *port)
{
    char *a = u16to8(ioIdent);
    KV *e;
    long r;
    rd(); e = kvs_find(&S.port, a, port, ""); r = e ? atol(e->v) : 0; rd_end();
    free(a);
    return r;
}
EXPORT int32_t PutAll(const uint16_t *ioIdent, uint32_t data) { return port_put(ioIdent, "all", (long)data); }
EXPORT uint32_t GetAll(const uint16_t *ioIdent) { return (uint32_t)port_get(ioIdent, "all"); }
EXPORT int32_t PutPort(const uint16_t *ioIdent, int32_t portNo, int32_t data)
{ char p[16]; snprintf(p, sizeof p, "%d", portNo); return port_put(ioIdent, p, data); }
EXPORT int32_t GetPort(const uint16_t *ioIdent, int32_t portNo)
{ char p[16]; snprintf(p, sizeof p, "%d", portNo); return (int32_t)port_get(ioIdent, p); }
EXPORT int32_t RunOut(const uint16_t *ioIdent, int32_t state) { return port_put(ioIdent, "run", state); }

/* ------------------------------------------------------------------------------------------ */
/* N. image analysis blocks (below 2 GiB: callers add offsets to ToInt32 values)               */

EXPORT int32_t GetHistgram0(int32_t unitNo, int32_t imageNo, int32_t channel, int32_t sx, int32_t sy, int32_t ex, int32_t ey,
                            int32_t *size, void **block)
{
    (void)unitNo; (void)imageNo; (void)channel; (void)sx; (void)sy; (void)ex; (void)ey;
    *block = low_alloc(3 * 256 * 4);    /* three channels of 256 counts, all empty */
    if (*block) memset(*block, 0, 3 * 256 * 4);
    *size = *block ? 256 : 0;
    return *block ? 0 : -1;
}
EXPORT int32_t GetHistgram1(void *block) { low_free(block); return 0; }
EXPORT int32_t GetDensityProfile0(int32_t unitNo, int32_t imageNo, int32_t channel, int32_t sx, int32_t sy, int32_t ex, int32_t ey,
                                  int32_t *size, void **block)
{
    int n = abs(ex - sx) > abs(ey - sy) ? abs(ex - sx) + 1 : abs(ey - sy) + 1;
    (void)unitNo; (void)imageNo; (void)channel;
    *block = low_alloc(n);
    if (*block) memset(*block, 0, n);
    *size = *block ? n : 0;
    return *block ? 0 : -1;
}
EXPORT int32_t GetDensityProfile1(void *block) { low_free(block); return 0; }

/* ------------------------------------------------------------------------------------------ */
/* O. miscellaneous device calls and the OS call                                                */

EXPORT int32_t SystemReset(void) { return 0; }                  /* the stand-in does not reboot */

/* kernel32.dll / CoreDLL.dll: the path of the program mono runs */
EXPORT int32_t GetModuleFileName(int32_t hModule, uint16_t *path, int32_t size)
{
    char *exe = NULL, real[4096];
    (void)hModule;
    own_args(NULL, &exe);
    if (!exe || !realpath(exe, real)) snprintf(real, sizeof real, "%s", exe ? exe : "");
    if (!path || size <= 0) return 0;
    return (int32_t)u8to16(real, path, (size_t)size);
}

/* kernel32.dll / CoreDLL.dll: the controller's clock, the system's local time moved by the offset
   that SetLocalTime keeps in the state (SYSTEMTIME: eight 16-bit fields) */
typedef struct { uint16_t year, month, dayOfWeek, day, hour, minute, second, milliseconds; } SystemTime;
EXPORT int32_t SetLocalTime(const SystemTime *t)
{
    struct tm tm;
    time_t set;
    memset(&tm, 0, sizeof tm);
    tm.tm_year = t->year - 1900; tm.tm_mon = t->month - 1; tm.tm_mday = t->day;
    tm.tm_hour = t->hour; tm.tm_min = t->minute; tm.tm_sec = t->second; tm.tm_isdst = -1;
    set = mktime(&tm);
    if (set == (time_t)-1) return 0;    /* BOOL: 0 = failed */
    wr(); S.clockOffset = (long)(set - time(NULL)); wr_end(1);
    return 1;
}
EXPORT void GetLocalTime(SystemTime *t)
{
    struct timespec now;
    struct tm tm;
    time_t s;
    rd(); s = S.clockOffset; rd_end();
    clock_gettime(CLOCK_REALTIME, &now);
    s += now.tv_sec;
    localtime_r(&s, &tm);
    t->year = tm.tm_year + 1900; t->month = tm.tm_mon + 1; t->dayOfWeek = tm.tm_wday; t->day = tm.tm_mday;
    t->hour = tm.tm_hour; t->minute = tm.tm_min; t->second = tm.tm_sec; t->milliseconds = now.tv_nsec / 1000000;
}

/* ------------------------------------------------------------------------------------------ */
/* P. tool bar (036 FZ-Sub) and flow editor (031 FZ-Flow): screen capture, LCD backlight, line   */
/*    switch, help, and the errors the core reports                                            */
/*
 * ScreenCapture writes a blank 1024x768 24-bit BMP to the file; -1 when it cannot be written (its
 * folder is missing).  The data folder holds the USB disk's folder "USBDisk" (the default capture
 * folder).  SetLcdBacklight, SetCurrentCoreRA and ShowHelp leave a line
 * "<call> <argument>" in fzstub-reply.txt.  GetMultiLineCount: the number of lines (CoreRA
 * instances) is FZSTUB_LINES from the environment, 1 when unset.
 * Errors: each line "<kind>" written to fzstub-error.txt in the build folder is reported, as the
 * core reports it to every program, to the newest ErrorProc window of each process that has one
 * (message WM_USER+6 as WM_APP+6, wParam = kind as 056 ErrorProc.ErrorKind: 1 fan, 10 camera, 32
 * illumination controller, ...): the process that takes the file appends its lines to
 * fzstub-error.log, which each such process reads on from where it stood when its first error window
 * registered.  Each result goes to fzstub-reply.txt as "ERROR <kind> -> <result>".
 * MeasureStart posts MeasureInit when the flow changed or a new window takes MeasureInit (below).
 */

#define ERROR_FILE "fzstub-error.txt"
#define ERROR_LOG "fzstub-error.log"
static int lcdBacklight = 1;

/* the USB disk (054 FOLDERNAME.USBDisk, the capture folder by default) is inserted */
static void usb_disk(const char *root)
{
    char usb[4300];
    snprintf(usb, sizeof usb, "%sUSBDisk", root);
    mkdir(usb, 0777);
}

EXPORT int32_t ScreenCapture(const uint16_t *fileName)
{
    static const int w = 1024, h = 768;
    char *f8 = u16to8(fileName), *path = resolve_path(f8);
    uint32_t row = (uint32_t)w * 3, size = 54 + row * h;
    unsigned char hdr[54] = { 'B', 'M' }, *line = calloc(1, row);
    FILE *f = fopen(path, "wb");
    int r = f ? 0 : -1, y;
    memcpy(hdr + 2, &size, 4);
    hdr[10] = 54; hdr[14] = 40;
    memcpy(hdr + 18, &w, 4); memcpy(hdr + 22, &h, 4);
    hdr[26] = 1; hdr[28] = 24;
    if (f && fwrite(hdr, 1, 54, f) != 54) r = -1;
    for (y = 0; f && r == 0 && y < h; y++)
        if (fwrite(line, 1, row, f) != row) r = -1;
    if (f && fclose(f) != 0) r = -1;
    free(line); free(path); free(f8);
    return r;
}

EXPORT int32_t SetLcdBacklight(int32_t state) { lcdBacklight = state; reply("SetLcdBacklight %d", lcdBacklight); return 0; }
EXPORT int32_t SetCurrentCoreRA(int32_t coreRANo) { currentCoreRA = coreRANo; reply("SetCurrentCoreRA %d", coreRANo); return 0; }
EXPORT int32_t GetMultiLineCount(void) { const char *n = getenv("FZSTUB_LINES"); return n && atoi(n) > 0 ? atoi(n) : 1; }
EXPORT int32_t ShowHelp(const uint16_t *fileName)
{
    char *f = u16to8(fileName);
    reply("ShowHelp %s", f);
    free(f);
    return 0;
}

static void do_error(int kind)
{
    Reg w;
    intptr_t result = 0;
    int sent = -1;
    while (M.ok && take_window(EV_ERRORPROC, &w)) {
        sent = deliver(&w, ev_msg[EV_ERRORPROC], kind, 0, &result);
        if (sent != -1) break;
        reg_drop(EV_ERRORPROC, w.hwnd);             /* gone: the next newest */
    }
    if (sent == 0) reply("ERROR %d -> %d", kind, (int)(int32_t)result);
    else reply("ERROR %d -> not delivered", kind);
}

static void error_line(char *line)
{
    if (line[strspn(line, " \t")] >= '0' && line[strspn(line, " \t")] <= '9') do_error(atoi(line));
}
static int error_ready(void) { return has_window(EV_ERRORPROC); }
static Poller errorPoller = { ERROR_FILE, error_ready, error_line, ERROR_LOG };

static void start_error_poller(void) { start_poller(&errorPoller); }

/* MeasureStart initializes the measurement again (MeasureInit) when the windows that take it have
   not seen the current flow: a window registered since the last MeasureInit (a screen's first
   MeasureStart: 042's simple screen lays out its image windows then), or the current scene, its
   units or their titles changed since (a scene cleared, units edited by FZ-Flow or a setup program
   run by Execute), so the screen reads the scene anew (040 rebuilds its flow list). */
static char *initFlow;                  /* the flow the last MeasureInit showed (under state_mu) */

/* records the current scene's flow as shown; 1 when it differs from the one shown before */
static int flow_shown(void)
{
    char *now = NULL;
    size_t n = 0;
    int i, changed;
    FILE *f = open_memstream(&now, &n);
    Scene *sc;
    rd();
    sc = scene_at(-1);
    fprintf(f, "%d %d", S.curG, S.curS);
    for (i = 0; i < sc->nu; i++) { put_tok(f, sc->u[i].ident); put_tok(f, sc->u[i].title); }
    fclose(f);
    changed = !initFlow || strcmp(now, initFlow);
    free(initFlow);
    initFlow = now;
    rd_end();
    return changed;
}

static void flow_forget(void)
{
    pthread_mutex_lock(&state_mu);
    free(initFlow);
    initFlow = NULL;
    pthread_mutex_unlock(&state_mu);
}

static void measure_restart(void)
{
    if (flow_shown()) post_event(EV_MEASUREINIT, 0);
}

/* ------------------------------------------------------------------------------------------ */
/* Q. command idents of SetUnitData: writing them makes the core act on the                     */
/*    unit, and SetUnitData returns the command's answer instead of a status.  The value        */
/*    written stays stored as well, as for any ident.  Also the idents whose value the core     */
/*    works out (executeSampling, DisableAreaCount, figureType, ModelExistState, CheckCircle,   */
/*    checkMeasurementType).                                                                    */

static void data_del(Unit *u, int i)
{
    free(u->d[i].key); free(u->d[i].str);
    memmove(&u->d[i], &u->d[i + 1], (u->nd - i - 1) * sizeof(Data));
    u->nd--;
}
static void data_setnum(Unit *u, const char *key, double v)
{
    Data *d = data_get(u, key);
    d->isStr = 0; free(d->str); d->str = NULL; d->num = v;
}
static double data_val(Unit *u, const char *key)
{
    Data *d = data_find(u, key);
    return !d ? 0 : d->isStr ? parse_num(d->str, NULL) : d->num;
}

/* -- display items of 021 ResultDisplay: slot n (0..99) is "ident<n>", "title<n>", the data
      "<n>.<name>" and the figures (n+1)*1000 .. (n+1)*1000+999 -- */
#define DISP_SLOTS 100
#define DISP_BOUNDARY 1000

/* the name of key in slot n moved to slot m (m < 0: does key belong to slot n) */
static int disp_key(const char *key, int n, int m, char *out, size_t size)
{
    char pre[32];
    const char *base[2] = { "ident", "title" };
    int i;
    for (i = 0; i < 2; i++) {
        snprintf(pre, sizeof pre, "%s%d", base[i], n);
        if (!strcasecmp(key, pre)) { if (out) snprintf(out, size, "%s%d", base[i], m); return 1; }
    }
    snprintf(pre, sizeof pre, "%d.", n);
    if (strncmp(key, pre, strlen(pre))) return 0;
    if (out) snprintf(out, size, "%d.%s", m, key + strlen(pre));
    return 1;
}
static int disp_fig(int no, int n) { return no >= (n + 1) * DISP_BOUNDARY && no < (n + 2) * DISP_BOUNDARY; }

static void disp_clear(Unit *u, int n)
{
    int i;
    for (i = u->nd - 1; i >= 0; i--)
        if (disp_key(u->d[i].key, n, -1, NULL, 0)) data_del(u, i);
    for (i = u->nf - 1; i >= 0; i--)
        if (disp_fig(u->f[i].no, n)) {
            free(u->f[i].w);
            memmove(&u->f[i], &u->f[i + 1], (u->nf - i - 1) * sizeof(Fig));
            u->nf--;
        }
}
static int32_t disp_copy(Unit *u, int src, int dst)
{
    int i, nd, nf;
    char key[300];
    if (src < 0 || src >= DISP_SLOTS || dst < 0 || dst >= DISP_SLOTS || src == dst) return -1;
    disp_clear(u, dst);
    nd = u->nd; nf = u->nf;
    for (i = 0; i < nd; i++)
        if (disp_key(u->d[i].key, src, dst, key, sizeof key) && strlen(key) < sizeof key - 1) {
            Data *d = data_get(u, key), *s = &u->d[i];    /* data_get may move u->d: take s after */
            d->isStr = s->isStr; d->num = s->num;
            free(d->str); d->str = s->str ? xstrdup(s->str) : NULL;
        }
    for (i = 0; i < nf; i++)
        if (disp_fig(u->f[i].no, src)) {
            Fig *f = fig_get(u, u->f[i].no + (dst - src) * DISP_BOUNDARY);
            fig_set(f, u->f[i].w, u->f[i].n);
        }
    return 0;
}

/* -- areas.  008 ScanEdgePosition / 048 ScanEdgeWidth: MakeScanArea divides the region
      (figure 0) into "scanLines" equal columns, areas 0..n-1, all enabled.  060 SensitiveSearch:
      the model region (figure 0) is divided into a grid of "separateX" x "separateY" sub-areas,
      numbered 1..n row by row, each enabled with item kind 0 until set.  The table is the unit's
      data "area.count", "area<n>.enabled", "area<n>.kind" (060's item kind 0/1/2). -- */

/* the bounds of the first item of figure no; 0 when no item is registered */
static int figure_bounds(Unit *u, int no, int *l, int *t, int *r, int *b)
{
    Fig *f = fig_find(u, no);
    int32_t *p;
    if (!f || f->n < 2 || ((uint32_t)f->w[0] >> 16) == 0) return 0;
    p = f->w + 2;
    switch (f->w[1] & 0xFFFF) {
    case 8:  if (f->n < 6) return 0; *l = p[0]; *t = p[1]; *r = p[2]; *b = p[3]; break;
    case 4:  if (f->n < 7) return 0; *l = p[0] < p[2] ? p[0] : p[2]; *r = p[0] < p[2] ? p[2] : p[0];
             *t = p[1] < p[3] ? p[1] : p[3]; *b = p[1] < p[3] ? p[3] : p[1]; break;
    case 16: if (f->n < 6) return 0; *l = p[0] - p[2]; *r = p[0] + p[2]; *t = p[1] - p[3]; *b = p[1] + p[3]; break;
    case 32: case 64: if (f->n < 5) return 0; *l = p[0] - p[2]; *r = p[0] + p[2]; *t = p[1] - p[2]; *b = p[1] + p[2]; break;
    default: return 0;
    }
    if (*l > *r) { int x = *l; *l = *r; *r = x; }
    if (*t > *b) { int x = *t; *t = *b; *b = x; }
    return 1;
}
static int region_bounds(Unit *u, int *l, int *t, int *r, int *b) { return figure_bounds(u, 0, l, t, r, b); }
static int grid_areas(Unit *u) { return !strcasecmp(u->ident, "SensitiveSearch"); }
/* is n an area of the unit */
static int area_exists(Unit *u, int n)
{
    if (grid_areas(u)) return n >= 1 && n <= (int)data_val(u, "separateX") * (int)data_val(u, "separateY");
    return n >= 0 && n < (int)data_val(u, "area.count");
}
static void area_set(Unit *u, int n, const char *what, double v)
{
    char key[64];
    snprintf(key, sizeof key, "area%d.%s", n, what);
    data_setnum(u, key, v);
}
static double area_get(Unit *u, int n, const char *what)
{
    char key[64];
    snprintf(key, sizeof key, "area%d.%s", n, what);
    return data_find(u, key) ? data_val(u, key) : !strcmp(what, "enabled");
}
static int32_t make_scan_area(Unit *u)
{
    int l, t, r, b, n, i;
    if (!region_bounds(u, &l, &t, &r, &b)) return -1;        /* no region: no area to divide */
    n = (int)data_val(u, "scanLines");
    if (n < 1) n = 1;
    data_setnum(u, "area.count", n);
    for (i = 0; i < n; i++) { area_set(u, i, "enabled", 1); area_set(u, i, "kind", 0); }
    return 0;
}
/* the area whose column holds the point x*65536+y, -1 outside the region or with no areas;
   048's areas are made of two edge windows each, numbered 2n and 2n+1, and it asks for the
   window (the first of the area's two) */
static int32_t area_at(Unit *u, int32_t xy)
{
    int l, t, r, b, x = (uint32_t)xy >> 16, y = xy & 0xFFFF;
    int nx = grid_areas(u) ? (int)data_val(u, "separateX") : (int)data_val(u, "area.count");
    int ny = grid_areas(u) ? (int)data_val(u, "separateY") : 1, a;
    if (nx < 1 || ny < 1 || !region_bounds(u, &l, &t, &r, &b)) return -1;
    if (x < l || x > r || y < t || y > b) return -1;
    a = (int)((int64_t)(y - t) * ny / (b - t + 1)) * nx + (int)((int64_t)(x - l) * nx / (r - l + 1));
    if (grid_areas(u)) return a + 1;
    return !strcasecmp(u->ident, "ScanEdgeWidth") ? 2 * a : a;
}

/* -- tempPixelColor(x*65536+y), asked by 061's ColorExtractControl (007, 034, 052) for the colour
      of an image pixel.  Nothing is measured: by the rule at the top each pixel has the measured
      H, S, V of the colour area being set ("colorSetArea" n), "H<n>" when the unit holds it, else
      the middle of [lowerH<n>, upperH<n>] (S, V alike).  Answer H*65536 + S*256 + V. -- */
static int32_t pixel_color(Unit *u)
{
    char name[32], lo[40], hi[40];
    int i, n = (int)data_val(u, "colorSetArea");
    int32_t c = 0;
    for (i = 0; i < 3; i++) {
        snprintf(name, sizeof name, "%c%d", "HSV"[i], n);
        snprintf(lo, sizeof lo, "lower%s", name);
        snprintf(hi, sizeof hi, "upper%s", name);
        c = c * 256 + (int32_t)(measured(u, name, data_val(u, lo), data_val(u, hi)) + 0.5);
    }
    return c;
}

/* -- saveData(path) of 047 TrendMonitor: the unit's measurement history as CSV; the stand-in
      holds the unit's latest measurement only, so that is its one row.  Non-0: not written. -- */
static int32_t save_history(Unit *u, const char *path)
{
    char *p = resolve_path(path), num[64];
    FILE *f = fopen(p, "w");
    free(p);
    if (!f) return -1;
    fputs("No,Judge,MeasureCount,Measurement\n", f);
    if (data_val(u, "measureCount") > 0) {
        fmt_num(num, sizeof num, data_val(u, "measurement"));
        fprintf(f, "1,%s,%d,%s\n", u->judge == 1 ? "OK" : "NG", (int)data_val(u, "measureCount"), num);
    }
    return fclose(f) ? -1 : 0;
}

/* DisableAreaCount, read by 060: the number of its areas switched off */
static double disabled_areas(int unitNo)
{
    Unit *u;
    int i, last, n = 0;
    rd();
    u = cur_unit(unitNo);
    if (u) {
        last = grid_areas(u) ? (int)data_val(u, "separateX") * (int)data_val(u, "separateY") : (int)data_val(u, "area.count");
        for (i = 0; i <= last; i++) if (area_exists(u, i) && !area_get(u, i, "enabled")) n++;
    }
    rd_end();
    return n;
}

/* -- executeSampling, read by 002/024 (calibration by sampling): one more sampling point, at the
      place the model (figure 10) is found; this stand-in finds it where it was taught, the centre
      of its figure.  Reads -1 and adds nothing without a model. -- */
static double execute_sampling(int unitNo)
{
    Unit *u;
    int l, t, r, b, ok;
    wr();
    u = cur_unit(unitNo);
    ok = u && figure_bounds(u, 10, &l, &t, &r, &b);
    if (ok) {
        data_setnum(u, "samplingPointNum", data_val(u, "samplingPointNum") + 1);
        data_setnum(u, "samplingPositionX", (l + r) / 2.0);
        data_setnum(u, "samplingPositionY", (t + b) / 2.0);
    }
    wr_end(ok);
    return ok ? 0 : -1;
}

/* -- figureType<i> and figureType, read by 041 SetUnitFigure: the kind of item i (of item
      "targetFigureNo") of figure "registFigureNo" of unit "targetUnitNo", in the figure record
      061's FigureSetControl writes; 0 when there is none.  The items are walked as that control
      reads them, by the number of values of their kind (041's kinds; a polygon's is not in the
      record, so the walk stops at one). -- */
static int kind_values(int kind)
{
    switch (kind) {
    case 1: return 2;
    case 2: case 8: case 16: case 64: return 4;
    case 4: case 128: return 5;
    case 32: return 3;
    case 256: return 6;
    }
    return -1;
}
/* the kind of item i of the figure record f, 0 when there is none */
static int item_kind(const Fig *f, int item)
{
    int i, n, pos = 1;
    for (i = 0; f && i < (int)((uint32_t)f->w[0] >> 16) && pos < f->n; i++, pos += n + 1) {
        n = kind_values(f->w[pos] & 0xFFFF);
        if (n < 0 || pos + n >= f->n) break;
        if (i == item) return f->w[pos] & 0xFFFF;
    }
    return 0;
}
/* 1 when key is such an ident of a SetUnitFigure unit, its kind in *out */
static int figure_type(int unitNo, const char *key, double *out)
{
    Unit *u, *t = NULL;
    Fig *f = NULL;
    int item;
    if (strncasecmp(key, "figureType", 10) || strspn(key + 10, "0123456789") != strlen(key + 10)) return 0;
    rd();
    u = cur_unit(unitNo);
    if (!u || strcasecmp(u->ident, "SetUnitFigure")) { rd_end(); return 0; }
    item = key[10] ? atoi(key + 10) : (int)data_val(u, "targetFigureNo");
    t = cur_unit((int)data_val(u, "targetUnitNo"));
    if (t) f = fig_find(t, (int)data_val(u, "registFigureNo"));
    *out = item_kind(f, item);
    rd_end();
    return 1;
}

/* -- ModelExistState, read by 033, 059 and 060: the core registers the unit's model when its model
      figure (figure 0) is set with items and drops it when it is set empty or on autoModelDelete;
      kept as the unit's data "ModelExistState" (1 registered, 0 not). -- */
static void model_figure(Unit *u, int figureNo)
{
    if (figureNo == 0) data_setnum(u, "ModelExistState", ((uint32_t)fig_find(u, 0)->w[0] >> 16) != 0);
}

/* -- CheckCircle, read by 038, and checkMeasurementType, read by 030 and 058: the kind of the
      unit's region (figure 0), the kinds of its items.  CheckCircle is 1 when every
      item is a circle (32); checkMeasurementType is 1 when every item is an area, a rectangle (8),
      ellipse (16) or circle (32), and 0 with a line (4) or ring (64) with width, which the core
      inspects along the line.  Both are 0 with no item. -- */
static int region_kind(int unitNo, const char *key, double *out)
{
    Unit *u;
    Fig *f = NULL;
    int i, k, kinds = 0, allowed;
    if (strcasecmp(key, "CheckCircle") && strcasecmp(key, "checkMeasurementType")) return 0;
    allowed = !strcasecmp(key, "checkMeasurementType") ? 8 | 16 | 32 : 32;
    rd();
    u = cur_unit(unitNo);
    if (u) f = fig_find(u, 0);
    for (i = 0; (k = item_kind(f, i)) != 0; i++) kinds |= k;
    *out = kinds && !(kinds & ~allowed);
    rd_end();
    return 1;
}

/* -- the code table of 029 DateVerification: its code strings "string<Field><1|2>" are kept per
      index (data "<ident>.<n>"), the index register "operateStringNo" naming the one a read or
      write is at.  savefile(path) writes the table as CSV, a header "No,<ident>,..." and one row
      per index 0..99; loadfile(path) reads such a file back.  Non-0: no file. -- */
static const char *const code_fields[] = { "stringYear1", "stringYear2", "stringMonth1", "stringMonth2", "stringDay1",
                                           "stringDay2", "stringHour1", "stringHour2", "stringMinute1", "stringMinute2" };
#define CODE_FIELDS 10
#define CODE_INDICES 100
static int code_field(const char *key)
{
    int i;
    for (i = 0; i < CODE_FIELDS; i++) if (!strcasecmp(key, code_fields[i])) return i;
    return -1;
}
static Data *code_at(Unit *u, const char *field, int no, int make)
{
    char key[64];
    snprintf(key, sizeof key, "%s.%d", field, no < 0 ? (int)data_val(u, "operateStringNo") : no);
    return make ? data_get(u, key) : data_find(u, key);
}
static void code_set(Unit *u, const char *field, int no, const char *str)
{
    Data *d = code_at(u, field, no, 1);
    d->isStr = 1;
    set_str(&d->str, str);
}
/* a code string read at the index register; 0 when key is no code string */
static int code_text(int unitNo, const char *key, uint16_t *out)
{
    Unit *u;
    Data *d = NULL;
    if (code_field(key) < 0) return 0;
    rd();
    u = cur_unit(unitNo);
    if (u) d = code_at(u, key, -1, 0);
    put16(out, d && d->str ? d->str : "");
    rd_end();
    return 1;
}
static int32_t save_codes(Unit *u, const char *path)
{
    char *p = resolve_path(path);
    FILE *f = fopen(p, "w");
    int i, no;
    free(p);
    if (!f) return -1;
    fputs("No", f);
    for (i = 0; i < CODE_FIELDS; i++) fprintf(f, ",%s", code_fields[i]);
    for (no = 0; no < CODE_INDICES; no++) {
        fprintf(f, "\n%d", no);
        for (i = 0; i < CODE_FIELDS; i++) {
            Data *d = code_at(u, code_fields[i], no, 0);
            fprintf(f, ",%s", d && d->str ? d->str : "");
        }
    }
    fputc('\n', f);
    return fclose(f) ? -1 : 0;
}
static int32_t load_codes(Unit *u, const char *path)
{
    char *p = resolve_path(path), line[8192], *rest, *cell;
    FILE *f = fopen(p, "r");
    int field[CODE_FIELDS + 1], n, no;
    free(p);
    if (!f) return -1;
    for (n = 0; n <= CODE_FIELDS; n++) field[n] = -1;
    if (fgets(line, sizeof line, f))                            /* the header names the columns */
        for (rest = line, n = 0; (cell = strsep(&rest, ",\r\n")) && n <= CODE_FIELDS; n++)
            if (n > 0) field[n] = code_field(cell);
    while (fgets(line, sizeof line, f)) {
        rest = line;
        no = atoi(strsep(&rest, ","));
        for (n = 1; (cell = strsep(&rest, ",\r\n")) && n <= CODE_FIELDS; n++)
            if (field[n] >= 0 && no >= 0 && no < CODE_INDICES && (*cell || code_at(u, code_fields[field[n]], no, 0)))
                code_set(u, code_fields[field[n]], no, cell);
    }
    fclose(f);
    return 0;
}

/* the command's answer; 0 for an ident that is no command */
static int32_t unit_command(Unit *u, const char *key, const double *num, const char *str)
{
    double v = num ? *num : parse_num(str, NULL);
    int32_t iv = (int32_t)v, n = (uint32_t)iv >> 16, i;
    if (!strncasecmp(key, "assign", 6) && isdigit((unsigned char)key[6])) {
        int slot = atoi(key + 6);
        char k[32];
        if (slot < 0 || slot >= DISP_SLOTS) return -1;
        disp_clear(u, slot);
        snprintf(k, sizeof k, "ident%d", slot);
        set_str(&data_get(u, k)->str, str ? str : "");
        data_get(u, k)->isStr = 1;
        return 0;
    }
    if (!strncasecmp(key, "delete", 6) && isdigit((unsigned char)key[6])) {
        int slot = atoi(key + 6);
        if (slot < 0 || slot >= DISP_SLOTS) return -1;
        disp_clear(u, slot);
        return 0;
    }
    if (!strcasecmp(key, "copy")) return disp_copy(u, iv / 10000, iv % 10000);
    if (!strcasecmp(key, "autoModelDelete")) { data_setnum(u, "ModelExistState", 0); return 0; }
    if (!strcasecmp(key, "autoMeasure")) {          /* the test measurement of this unit (rule at the top) */
        u->judge = judge_unit(u);
        data_setnum(u, "judge", u->judge);
        return 0;
    }
    if (!strcasecmp(key, "saveData")) return save_history(u, str ? str : "");
    if (code_field(key) >= 0) {
        char text[64];
        if (!str) fmt_num(text, sizeof text, v);
        code_set(u, key, -1, str ? str : text);
        return 0;
    }
    if (!strcasecmp(key, "savefile")) return save_codes(u, str ? str : "");
    if (!strcasecmp(key, "loadfile")) return load_codes(u, str ? str : "");
    if (!strcasecmp(key, "MakeScanArea")) return make_scan_area(u);
    if (!strcasecmp(key, "SetAreaEnabled") || !strcasecmp(key, "SetAreaItemKind")) {
        if (!area_exists(u, n)) return -1;
        area_set(u, n, key[7] == 'E' || key[7] == 'e' ? "enabled" : "kind", iv & 0xFFFF);
        return 0;
    }
    if (!strcasecmp(key, "GetAreaEnabled")) return area_exists(u, iv) ? (int32_t)area_get(u, iv, "enabled") : 0;
    if (!strcasecmp(key, "GetAreaItemKind")) return area_exists(u, iv) ? (int32_t)area_get(u, iv, "kind") : -1;
    if (!strcasecmp(key, "ClearAreaDisable")) {                 /* every area enabled again */
        int last = grid_areas(u) ? (int)data_val(u, "separateX") * (int)data_val(u, "separateY") : (int)data_val(u, "area.count");
        for (i = 0; i <= last; i++) if (area_exists(u, i)) area_set(u, i, "enabled", 1);
        return 0;
    }
    if (!strcasecmp(key, "Position2AreaNo") || !strcasecmp(key, "PositionAreaNo")) return area_at(u, iv);
    if (!strcasecmp(key, "GetDeviation")) return -1;            /* nothing measured: no deviation */
    if (!strcasecmp(key, "tempPixelColor")) return pixel_color(u);
    return 0;
}
