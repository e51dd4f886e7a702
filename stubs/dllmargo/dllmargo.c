/*
 * Stand-in for the native simulation engine DLLMARGO.DLL, written for CyveNia.
 *
 * The real engine is a Windows DLL that cannot be had. This small C library exports the
 * entry points CyveNia declares (src/DECLARACIONESDLL.vb and SetearCallbackParaWrites in
 * src/FormCyveNia.vb), with the 64-bit integers of VB's Long, and runs a plain weekly
 * dispatch so that the program has real results to read and show.
 *
 * It works in the current folder, as the program expects. It reads the case's input files
 * there (lower-case names without extension; '*' starts a comment line; fields are separated
 * by blanks):
 *   pmargo    ANIO_DESDE, SEMANA_DESDE, ANIO_HASTA, SEMANA_HASTA, ESCENARIOS (key value)
 *   bandas    banda nombre horas factor      (hours add up to 168; factor = band MW / mean MW)
 *   demanda   anio MW_medio
 *   demsem    mes factor                     (12 months)
 *   terpal    #ID tec comb1 comb2 pot_MW disp cons1 cons2 om_$/MWh
 *             (ID in columns 2-9, as the program reads it; comb2 "-" when there is none)
 *   mantter   id anio sem_desde sem_hasta    (unit out of service)
 *   combus    comb unidad anio precio_$/unidad
 *   combdisp  anio f_ene .. f_dic            (share of gas for units with comb1 G and a comb2)
 *   hidpal    id cuenca pot_MW qmax_m3/seg coef_MW/(m3/seg)
 *   hidemb    id vmin_hm3 vmax_hm3 vini_hm3  (plants not listed run of river)
 *   hidcurv   id vol_hm3 cota_msnm           (level-volume points, ascending volume)
 *   hidaport  id q_ene .. q_dic              (mean inflows, m3/seg)
 *   hidesc    izz anio factor                (hydrology of each scenario)
 *   eolpal    id pot_MW fc_ene .. fc_dic     (wind farms, monthly capacity factors)
 *   falla     CFALLA $/MWh
 *
 * Rule, for every scenario, year and week of the period and every band: demand = mean MW of
 * the year * month factor * band factor; wind first, then hydro (a plant with a reservoir
 * releases its mean inflow of the year plus a 26th of the gap to the middle of the reservoir,
 * a run-of-river plant its inflow, within its turbine flow and the water it has, shaving the
 * top of the residual load of the bands), then thermal units by variable cost up to their
 * available capacity; what is left is failure (FAL). The price (MER PN) of a band is the
 * cost of the last unit dispatched, the failure cost when there is failure, 0 when no thermal
 * unit runs. A unit with comb1 G and a comb2 burns gas for the month's share in combdisp.
 *
 * Results (written under report/ and logs/, which it creates):
 *   report/C<caso>_sini.csv         line 1 caso; line 2 "anio_desde se_desde anio_hasta
 *                                   se_hasta izz_desde izz_hasta"; one line per band with its
 *                                   hours; last line the hydro plants joined with ';'
 *   report/C<caso>_<anio>rtot.csv   a header, then Caso;Anio;Izz;Tipo;Id1;Id2;Id3;VAR;UNI;RCAL;
 *                                   Banda;SE01..SE52;PE ('.' decimals)
 *   logs/log.log                    the run's log; on failure the reason
 *   report/gendm.csv (GENDM)        demand rows in the same 64 fields, no header
 * iout(0) is 0 on success, 1 when an input is missing or wrong.
 */
#define _GNU_SOURCE
#include <errno.h>
#include <locale.h>
#include <math.h>
#include <stdarg.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <sys/stat.h>
#include <sys/types.h>
#include <time.h>

#define EXPORT __attribute__((visibility("default")))

#define MAXB 6   /* bands */
#define MAXY 10  /* years */
#define MAXZ 60  /* scenarios */
#define MAXU 32  /* thermal units */
#define MAXH 16  /* hydro plants */
#define MAXE 8   /* wind farms */
#define MAXF 8   /* fuels */
#define MAXC 12  /* level-volume points per plant */
#define MAXM 64  /* maintenance entries */
#define MAXR 400 /* result rows of one scenario and year */
#define NSE 52
#define HSEM 168.0
#define HM3SEM 0.6048 /* hm3 in a week at 1 m3/seg */

typedef void (*WriteCallback)(char *);

static WriteCallback g_cb;
static FILE *g_logger; /* open between the two LOGGER_mp_ calls */
static FILE *g_log;    /* where log lines go during a call */
static char g_err[512];

/* ---------------------------------------------------------------- messages */

static void say(const char *fmt, ...)
{
    char buf[1024];
    va_list ap;
    va_start(ap, fmt);
    vsnprintf(buf, sizeof buf - 2, fmt, ap);
    va_end(ap);
    strcat(buf, "\n");
    if (g_cb)
        g_cb(buf);
}

static void logw(const char *fmt, ...)
{
    va_list ap;
    if (!g_log)
        return;
    va_start(ap, fmt);
    vfprintf(g_log, fmt, ap);
    va_end(ap);
    fputc('\n', g_log);
    fflush(g_log);
}

static int fail(const char *fmt, ...)
{
    va_list ap;
    va_start(ap, fmt);
    vsnprintf(g_err, sizeof g_err, fmt, ap);
    va_end(ap);
    return -1;
}

static void make_dir(const char *d)
{
    if (mkdir(d, 0777) != 0 && errno != EEXIST)
        fprintf(stderr, "dllmargo: cannot create %s\n", d);
}

/* Opens the log for a call: the logger's file when it is open, otherwise logs/log.log,
   new (mode "w") or appended to (mode "a"). */
static void log_begin(const char *mode)
{
    make_dir("logs");
    g_log = g_logger ? g_logger : fopen("logs/log.log", mode);
}

static void log_end(void)
{
    if (g_log && g_log != g_logger)
        fclose(g_log);
    g_log = NULL;
}

static void stamp(char *buf, size_t n)
{
    time_t t = time(NULL);
    strftime(buf, n, "%Y-%m-%d %H:%M:%S", localtime(&t));
}

/* Numbers are read and written with '.' whatever the host's locale. */
static locale_t g_c_locale;
static locale_t c_locale_on(void)
{
    if (!g_c_locale)
        g_c_locale = newlocale(LC_ALL_MASK, "C", (locale_t)0);
    return uselocale(g_c_locale);
}

/* ---------------------------------------------------------------- input reader */

typedef struct {
    FILE *f;
    const char *name;
    int lineno;
    char buf[2048];
    char *tok[48];
    int ntok;
    char hash_id[16]; /* id of a '#' line (its columns 2-9) */
    int hash;
} Rd;

static int rd_open(Rd *r, const char *name)
{
    memset(r, 0, sizeof *r);
    r->name = name;
    r->f = fopen(name, "r");
    if (!r->f)
        return fail("no se encuentra el archivo de entrada '%s'", name);
    return 0;
}

static void rd_close(Rd *r)
{
    if (r->f)
        fclose(r->f);
    r->f = NULL;
}

/* Next data line: blank lines and lines starting with '*' are skipped. */
static int rd_next(Rd *r)
{
    while (fgets(r->buf, sizeof r->buf, r->f)) {
        char *p = r->buf, *s;
        r->lineno++;
        p[strcspn(p, "\r\n")] = 0;
        if (r->lineno == 1 && (unsigned char)p[0] == 0xEF && (unsigned char)p[1] == 0xBB &&
            (unsigned char)p[2] == 0xBF)
            p += 3;
        s = p;
        while (*s == ' ' || *s == '\t')
            s++;
        if (*s == 0 || *s == '*')
            continue;
        r->hash = 0;
        r->ntok = 0;
        if (p[0] == '#') {
            /* As the program does: the id is the text in columns 2-9, trimmed. */
            size_t n = strlen(p + 1);
            char id[9];
            if (n > 8)
                n = 8;
            memcpy(id, p + 1, n);
            id[n] = 0;
            s = id;
            while (*s == ' ' || *s == '\t')
                s++;
            n = strlen(s);
            while (n && (s[n - 1] == ' ' || s[n - 1] == '\t'))
                s[--n] = 0;
            strcpy(r->hash_id, s);
            r->hash = 1;
            p = strlen(p) > 9 ? p + 9 : p + strlen(p);
        }
        for (s = strtok(p, " \t"); s && r->ntok < 48; s = strtok(NULL, " \t"))
            r->tok[r->ntok++] = s;
        return 1;
    }
    return 0;
}

static int rd_bad(Rd *r, const char *what)
{
    return fail("archivo '%s', linea %d: %s", r->name, r->lineno, what);
}

static int rd_num(Rd *r, int i, double *out)
{
    char *end;
    if (i >= r->ntok)
        return rd_bad(r, "faltan valores");
    *out = strtod(r->tok[i], &end);
    if (end == r->tok[i] || *end)
        return fail("archivo '%s', linea %d: valor no numerico '%s'", r->name, r->lineno, r->tok[i]);
    return 0;
}

static int rd_int(Rd *r, int i, int *out)
{
    double d;
    if (rd_num(r, i, &d))
        return -1;
    if (d != floor(d))
        return fail("archivo '%s', linea %d: se esperaba un entero en '%s'", r->name, r->lineno, r->tok[i]);
    *out = (int)d;
    return 0;
}

static void copy_id(char *dst, size_t n, const char *src)
{
    snprintf(dst, n, "%s", src);
}

/* ---------------------------------------------------------------- case data */

typedef struct { char id[16], tec[8], c1[4], c2[4]; double pot, disp, cons1, cons2, om; } Unit;
typedef struct { char id[16]; int anio, sd, sh; } Mant;
typedef struct { char c[4], uni[12]; double precio[MAXY]; int tiene[MAXY]; } Fuel;
typedef struct {
    char id[16], cuenca[16];
    double pot, qmax, coef;
    int emb;
    double vmin, vmax, vini;
    int ncur;
    double cv[MAXC], cc[MAXC];
    double aporte[12];
    int tiene_aporte;
} Hid;
typedef struct { char id[16]; double pot, fc[12]; } Eol;

static struct {
    int y0, s0, y1, s1, nz, ny;
    int nb;
    char bname[MAXB][16];
    double bh[MAXB], bf[MAXB];
    double dem[MAXY];
    double demmes[12];
    int nu;
    Unit u[MAXU];
    int nm;
    Mant m[MAXM];
    int nf;
    Fuel f[MAXF];
    double gas[MAXY][12];
    int nh;
    Hid h[MAXH];
    double hesc[MAXZ + 1][MAXY];
    int ne;
    Eol e[MAXE];
    double cfalla;
} C;

static int load_pmargo(void)
{
    Rd r;
    int got = 0;
    if (rd_open(&r, "pmargo"))
        return -1;
    while (rd_next(&r)) {
        int v;
        if (r.ntok < 2) {
            rd_close(&r);
            return rd_bad(&r, "se esperaba 'clave valor'");
        }
        if (rd_int(&r, 1, &v)) {
            rd_close(&r);
            return -1;
        }
        if (!strcasecmp(r.tok[0], "ANIO_DESDE")) C.y0 = v, got |= 1;
        else if (!strcasecmp(r.tok[0], "SEMANA_DESDE")) C.s0 = v, got |= 2;
        else if (!strcasecmp(r.tok[0], "ANIO_HASTA")) C.y1 = v, got |= 4;
        else if (!strcasecmp(r.tok[0], "SEMANA_HASTA")) C.s1 = v, got |= 8;
        else if (!strcasecmp(r.tok[0], "ESCENARIOS")) C.nz = v, got |= 16;
    }
    rd_close(&r);
    if (got != 31)
        return fail("pmargo: faltan claves (ANIO_DESDE, SEMANA_DESDE, ANIO_HASTA, SEMANA_HASTA, ESCENARIOS)");
    C.ny = C.y1 - C.y0 + 1;
    if (C.y0 < 1900 || C.ny < 1 || C.ny > MAXY)
        return fail("pmargo: periodo de anios invalido (%d a %d, a lo sumo %d anios)", C.y0, C.y1, MAXY);
    if (C.s0 < 1 || C.s0 > NSE || C.s1 < 1 || C.s1 > NSE || (C.ny == 1 && C.s1 < C.s0))
        return fail("pmargo: semanas invalidas (%d a %d)", C.s0, C.s1);
    if (C.nz < 1 || C.nz > MAXZ)
        return fail("pmargo: ESCENARIOS debe estar entre 1 y %d", MAXZ);
    return 0;
}

static int load_bandas(void)
{
    Rd r;
    double sh = 0, sf = 0;
    int b;
    if (rd_open(&r, "bandas"))
        return -1;
    C.nb = 0;
    while (rd_next(&r)) {
        int k;
        if (C.nb >= MAXB) {
            rd_close(&r);
            return rd_bad(&r, "demasiadas bandas");
        }
        if (r.ntok < 4 || rd_int(&r, 0, &k) || rd_num(&r, 2, &C.bh[C.nb]) || rd_num(&r, 3, &C.bf[C.nb])) {
            rd_close(&r);
            return r.ntok < 4 ? rd_bad(&r, "se esperaba 'banda nombre horas factor'") : -1;
        }
        if (k != C.nb + 1) {
            rd_close(&r);
            return rd_bad(&r, "las bandas van numeradas 1, 2, 3...");
        }
        copy_id(C.bname[C.nb], sizeof C.bname[0], r.tok[1]);
        C.nb++;
    }
    rd_close(&r);
    if (C.nb == 0)
        return fail("bandas: no hay bandas");
    for (b = 0; b < C.nb; b++)
        sh += C.bh[b], sf += C.bh[b] * C.bf[b];
    if (fabs(sh - HSEM) > 0.01)
        return fail("bandas: las horas suman %.2f y deben sumar 168", sh);
    if (sf <= 0)
        return fail("bandas: factores invalidos");
    for (b = 0; b < C.nb; b++) /* the mean of the bands is the week's mean */
        C.bf[b] *= HSEM / sf;
    return 0;
}

static int load_demanda(void)
{
    Rd r;
    int y, tiene[MAXY] = {0}, m, tm[12] = {0};
    if (rd_open(&r, "demanda"))
        return -1;
    while (rd_next(&r)) {
        int a;
        double v;
        if (rd_int(&r, 0, &a) || rd_num(&r, 1, &v)) {
            rd_close(&r);
            return -1;
        }
        if (a >= C.y0 && a <= C.y1)
            C.dem[a - C.y0] = v, tiene[a - C.y0] = 1;
    }
    rd_close(&r);
    for (y = 0; y < C.ny; y++)
        if (!tiene[y])
            return fail("demanda: falta la demanda del anio %d", C.y0 + y);
    if (rd_open(&r, "demsem"))
        return -1;
    while (rd_next(&r)) {
        double v;
        if (rd_int(&r, 0, &m) || rd_num(&r, 1, &v)) {
            rd_close(&r);
            return -1;
        }
        if (m < 1 || m > 12) {
            rd_close(&r);
            return rd_bad(&r, "mes fuera de 1..12");
        }
        C.demmes[m - 1] = v, tm[m - 1] = 1;
    }
    rd_close(&r);
    for (m = 0; m < 12; m++)
        if (!tm[m])
            return fail("demsem: falta el factor del mes %d", m + 1);
    return 0;
}

static int find_unit(const char *id)
{
    int i;
    for (i = 0; i < C.nu; i++)
        if (!strcmp(C.u[i].id, id))
            return i;
    return -1;
}

static int find_fuel(const char *c)
{
    int i;
    for (i = 0; i < C.nf; i++)
        if (!strcmp(C.f[i].c, c))
            return i;
    return -1;
}

static int load_terpal(void)
{
    Rd r;
    if (rd_open(&r, "terpal"))
        return -1;
    C.nu = 0;
    while (rd_next(&r)) {
        Unit *u;
        if (!r.hash)
            continue; /* only '#' lines hold units */
        if (C.nu >= MAXU) {
            rd_close(&r);
            return rd_bad(&r, "demasiadas unidades");
        }
        u = &C.u[C.nu];
        if (r.ntok < 8) {
            rd_close(&r);
            return rd_bad(&r, "se esperaba '#ID tec comb1 comb2 pot disp cons1 cons2 om'");
        }
        if (!r.hash_id[0] || find_unit(r.hash_id) >= 0) {
            rd_close(&r);
            return rd_bad(&r, "id vacio o repetido");
        }
        copy_id(u->id, sizeof u->id, r.hash_id);
        copy_id(u->tec, sizeof u->tec, r.tok[0]);
        copy_id(u->c1, sizeof u->c1, r.tok[1]);
        copy_id(u->c2, sizeof u->c2, r.tok[2]);
        if (rd_num(&r, 3, &u->pot) || rd_num(&r, 4, &u->disp) || rd_num(&r, 5, &u->cons1) ||
            rd_num(&r, 6, &u->cons2) || rd_num(&r, 7, &u->om)) {
            rd_close(&r);
            return -1;
        }
        if (!strcmp(u->c2, "-"))
            u->c2[0] = 0;
        C.nu++;
    }
    rd_close(&r);
    if (C.nu == 0)
        return fail("terpal: no hay unidades (lineas '#')");
    return 0;
}

static int load_mantter(void)
{
    Rd r;
    if (rd_open(&r, "mantter"))
        return -1;
    C.nm = 0;
    while (rd_next(&r)) {
        Mant *m = &C.m[C.nm];
        if (C.nm >= MAXM) {
            rd_close(&r);
            return rd_bad(&r, "demasiados mantenimientos");
        }
        if (r.ntok < 4 || rd_int(&r, 1, &m->anio) || rd_int(&r, 2, &m->sd) || rd_int(&r, 3, &m->sh)) {
            rd_close(&r);
            return r.ntok < 4 ? rd_bad(&r, "se esperaba 'id anio sem_desde sem_hasta'") : -1;
        }
        if (find_unit(r.tok[0]) < 0) {
            rd_close(&r);
            return rd_bad(&r, "unidad que no esta en terpal");
        }
        copy_id(m->id, sizeof m->id, r.tok[0]);
        C.nm++;
    }
    rd_close(&r);
    return 0;
}

static int load_combus(void)
{
    Rd r;
    int i, y;
    if (rd_open(&r, "combus"))
        return -1;
    C.nf = 0;
    while (rd_next(&r)) {
        int a, k;
        double p;
        if (r.ntok < 4 || rd_int(&r, 2, &a) || rd_num(&r, 3, &p)) {
            rd_close(&r);
            return r.ntok < 4 ? rd_bad(&r, "se esperaba 'comb unidad anio precio'") : -1;
        }
        k = find_fuel(r.tok[0]);
        if (k < 0) {
            if (C.nf >= MAXF) {
                rd_close(&r);
                return rd_bad(&r, "demasiados combustibles");
            }
            k = C.nf++;
            copy_id(C.f[k].c, sizeof C.f[k].c, r.tok[0]);
            copy_id(C.f[k].uni, sizeof C.f[k].uni, r.tok[1]);
        }
        if (a >= C.y0 && a <= C.y1)
            C.f[k].precio[a - C.y0] = p, C.f[k].tiene[a - C.y0] = 1;
    }
    rd_close(&r);
    for (i = 0; i < C.nu; i++) {
        const char *cs[2] = {C.u[i].c1, C.u[i].c2};
        int j;
        for (j = 0; j < 2; j++) {
            int k;
            if (!cs[j][0])
                continue;
            k = find_fuel(cs[j]);
            if (k < 0)
                return fail("combus: falta el combustible '%s' de la unidad %s", cs[j], C.u[i].id);
            for (y = 0; y < C.ny; y++)
                if (!C.f[k].tiene[y])
                    return fail("combus: falta el precio de '%s' del anio %d", cs[j], C.y0 + y);
        }
    }
    return 0;
}

static int load_combdisp(void)
{
    Rd r;
    int y, tiene[MAXY] = {0};
    if (rd_open(&r, "combdisp"))
        return -1;
    while (rd_next(&r)) {
        int a, m;
        double v[12];
        if (rd_int(&r, 0, &a)) {
            rd_close(&r);
            return -1;
        }
        for (m = 0; m < 12; m++)
            if (rd_num(&r, m + 1, &v[m])) {
                rd_close(&r);
                return -1;
            }
        if (a >= C.y0 && a <= C.y1) {
            for (m = 0; m < 12; m++)
                C.gas[a - C.y0][m] = v[m] < 0 ? 0 : v[m] > 1 ? 1 : v[m];
            tiene[a - C.y0] = 1;
        }
    }
    rd_close(&r);
    for (y = 0; y < C.ny; y++)
        if (!tiene[y])
            return fail("combdisp: falta el anio %d", C.y0 + y);
    return 0;
}

static int find_hid(const char *id)
{
    int i;
    for (i = 0; i < C.nh; i++)
        if (!strcmp(C.h[i].id, id))
            return i;
    return -1;
}

static int load_hidro(void)
{
    Rd r;
    int i, z, y;
    if (rd_open(&r, "hidpal"))
        return -1;
    C.nh = 0;
    while (rd_next(&r)) {
        Hid *h = &C.h[C.nh];
        if (C.nh >= MAXH) {
            rd_close(&r);
            return rd_bad(&r, "demasiadas centrales");
        }
        memset(h, 0, sizeof *h);
        if (r.ntok < 5 || rd_num(&r, 2, &h->pot) || rd_num(&r, 3, &h->qmax) || rd_num(&r, 4, &h->coef)) {
            rd_close(&r);
            return r.ntok < 5 ? rd_bad(&r, "se esperaba 'id cuenca pot qmax coef'") : -1;
        }
        if (find_hid(r.tok[0]) >= 0 || h->coef <= 0) {
            rd_close(&r);
            return rd_bad(&r, "id repetido o coeficiente no positivo");
        }
        copy_id(h->id, sizeof h->id, r.tok[0]);
        copy_id(h->cuenca, sizeof h->cuenca, r.tok[1]);
        C.nh++;
    }
    rd_close(&r);

    if (rd_open(&r, "hidemb"))
        return -1;
    while (rd_next(&r)) {
        Hid *h;
        i = r.ntok ? find_hid(r.tok[0]) : -1;
        if (i < 0) {
            rd_close(&r);
            return rd_bad(&r, "central que no esta en hidpal");
        }
        h = &C.h[i];
        if (rd_num(&r, 1, &h->vmin) || rd_num(&r, 2, &h->vmax) || rd_num(&r, 3, &h->vini)) {
            rd_close(&r);
            return -1;
        }
        if (h->vmax <= h->vmin || h->vini < h->vmin || h->vini > h->vmax) {
            rd_close(&r);
            return rd_bad(&r, "volumenes incoherentes (vmin < vmax, vini entre ambos)");
        }
        h->emb = 1;
    }
    rd_close(&r);

    if (rd_open(&r, "hidcurv"))
        return -1;
    while (rd_next(&r)) {
        Hid *h;
        i = r.ntok ? find_hid(r.tok[0]) : -1;
        if (i < 0) {
            rd_close(&r);
            return rd_bad(&r, "central que no esta en hidpal");
        }
        h = &C.h[i];
        if (h->ncur >= MAXC) {
            rd_close(&r);
            return rd_bad(&r, "demasiados puntos");
        }
        if (rd_num(&r, 1, &h->cv[h->ncur]) || rd_num(&r, 2, &h->cc[h->ncur])) {
            rd_close(&r);
            return -1;
        }
        if (h->ncur && h->cv[h->ncur] <= h->cv[h->ncur - 1]) {
            rd_close(&r);
            return rd_bad(&r, "los volumenes deben ir en orden creciente");
        }
        h->ncur++;
    }
    rd_close(&r);

    if (rd_open(&r, "hidaport"))
        return -1;
    while (rd_next(&r)) {
        Hid *h;
        int m;
        i = r.ntok ? find_hid(r.tok[0]) : -1;
        if (i < 0) {
            rd_close(&r);
            return rd_bad(&r, "central que no esta en hidpal");
        }
        h = &C.h[i];
        for (m = 0; m < 12; m++)
            if (rd_num(&r, m + 1, &h->aporte[m])) {
                rd_close(&r);
                return -1;
            }
        h->tiene_aporte = 1;
    }
    rd_close(&r);

    for (i = 0; i < C.nh; i++) {
        if (!C.h[i].ncur)
            return fail("hidcurv: falta la curva cota-volumen de %s", C.h[i].id);
        if (!C.h[i].tiene_aporte)
            return fail("hidaport: faltan los aportes de %s", C.h[i].id);
    }

    if (rd_open(&r, "hidesc"))
        return -1;
    for (z = 0; z <= MAXZ; z++)
        for (y = 0; y < MAXY; y++)
            C.hesc[z][y] = -1;
    while (rd_next(&r)) {
        int a;
        double v;
        if (rd_int(&r, 0, &z) || rd_int(&r, 1, &a) || rd_num(&r, 2, &v)) {
            rd_close(&r);
            return -1;
        }
        if (z >= 1 && z <= MAXZ && a >= C.y0 && a <= C.y1)
            C.hesc[z][a - C.y0] = v;
    }
    rd_close(&r);
    for (z = 1; z <= C.nz; z++)
        for (y = 0; y < C.ny; y++)
            if (C.hesc[z][y] < 0)
                return fail("hidesc: falta el factor del escenario %d, anio %d", z, C.y0 + y);
    return 0;
}

static int load_eolpal(void)
{
    Rd r;
    if (rd_open(&r, "eolpal"))
        return -1;
    C.ne = 0;
    while (rd_next(&r)) {
        Eol *e = &C.e[C.ne];
        int m;
        if (C.ne >= MAXE) {
            rd_close(&r);
            return rd_bad(&r, "demasiados parques");
        }
        copy_id(e->id, sizeof e->id, r.tok[0]);
        if (rd_num(&r, 1, &e->pot)) {
            rd_close(&r);
            return -1;
        }
        for (m = 0; m < 12; m++)
            if (rd_num(&r, m + 2, &e->fc[m])) {
                rd_close(&r);
                return -1;
            }
        C.ne++;
    }
    rd_close(&r);
    return 0;
}

static int load_falla(void)
{
    Rd r;
    int got = 0;
    if (rd_open(&r, "falla"))
        return -1;
    while (rd_next(&r))
        if (r.ntok >= 2 && !strcasecmp(r.tok[0], "CFALLA")) {
            if (rd_num(&r, 1, &C.cfalla)) {
                rd_close(&r);
                return -1;
            }
            got = 1;
        }
    rd_close(&r);
    if (!got)
        return fail("falla: falta CFALLA");
    return 0;
}

/* ---------------------------------------------------------------- calendar */

static int month_of_week(int s)
{
    static const int fin[12] = {31, 59, 90, 120, 151, 181, 212, 243, 273, 304, 334, 365};
    int d = 7 * (s - 1) + 4, m = 0; /* the week's middle day */
    while (d > fin[m])
        m++;
    return m;
}

static int in_period(int anio, int s)
{
    return (anio > C.y0 || s >= C.s0) && (anio < C.y1 || s <= C.s1);
}

/* ---------------------------------------------------------------- result rows */

typedef struct {
    char tipo[8], id1[16], id2[16], var[12], uni[12];
    int banda;
    double v[NSE + 1];
} Row;

static Row g_rows[MAXR];
static int g_nr;

static int add_row(const char *tipo, const char *id1, const char *id2, const char *var, const char *uni, int banda)
{
    Row *w;
    if (g_nr >= MAXR)
        return fail("demasiadas filas de resultados (maximo %d)", MAXR);
    w = &g_rows[g_nr];
    memset(w, 0, sizeof *w);
    copy_id(w->tipo, sizeof w->tipo, tipo);
    copy_id(w->id1, sizeof w->id1, id1);
    copy_id(w->id2, sizeof w->id2, id2);
    copy_id(w->var, sizeof w->var, var);
    copy_id(w->uni, sizeof w->uni, uni);
    w->banda = banda;
    return g_nr++;
}

/* Row indexes (the first row of each group; band b of an energy group is index + b). */
static int r_dem, r_fal, r_mer;
static int r_hen[MAXH], r_hcota[MAXH], r_hqtur[MAXH], r_hqapo[MAXH], r_hqver[MAXH];
static int r_een[MAXE];
static int r_ten[MAXU], r_tcvp[MAXU], r_tvol1[MAXU], r_tvol2[MAXU];

static int add_bands(const char *tipo, const char *id1, const char *id2, const char *var, const char *uni)
{
    int b, first = -1;
    for (b = 0; b <= C.nb; b++) {
        int k = add_row(tipo, id1, id2, var, uni, b);
        if (k < 0)
            return -1;
        if (b == 0)
            first = k;
    }
    return first;
}

static int build_rows(void)
{
    int i;
    char id2[16];
    g_nr = 0;
    if ((r_dem = add_bands("DEM", "TOT", "-", "ENERGIA", "GWh")) < 0)
        return -1;
    for (i = 0; i < C.nh; i++) {
        Hid *h = &C.h[i];
        if ((r_hen[i] = add_bands("HID", h->id, h->cuenca, "ENERGIA", "GWh")) < 0 ||
            (r_hcota[i] = add_row("HID", h->id, h->cuenca, "COTA", "msnm", 0)) < 0 ||
            (r_hqtur[i] = add_row("HID", h->id, h->cuenca, "QTUR", "m3/seg", 0)) < 0 ||
            (r_hqapo[i] = add_row("HID", h->id, h->cuenca, "QAPO", "m3/seg", 0)) < 0 ||
            (r_hqver[i] = add_row("HID", h->id, h->cuenca, "QVER", "m3/seg", 0)) < 0)
            return -1;
    }
    for (i = 0; i < C.ne; i++)
        if ((r_een[i] = add_bands("EOL", C.e[i].id, "-", "ENERGIA", "GWh")) < 0)
            return -1;
    for (i = 0; i < C.nu; i++) {
        Unit *u = &C.u[i];
        /* Id2 starts with the fuel letter: the reports group thermal rows by it. */
        snprintf(id2, sizeof id2, "%s %s", u->c1, u->tec);
        if ((r_ten[i] = add_bands("TER", u->id, id2, "ENERGIA", "GWh")) < 0 ||
            (r_tcvp[i] = add_row("TER", u->id, id2, "CVP", "$/MWh", 0)) < 0 ||
            (r_tvol1[i] = add_row("TER", u->id, id2, "VolCoCup", C.f[find_fuel(u->c1)].uni, 0)) < 0)
            return -1;
        r_tvol2[i] = -1;
        if (u->c2[0]) {
            snprintf(id2, sizeof id2, "%s %s", u->c2, u->tec);
            if ((r_tvol2[i] = add_row("TER", u->id, id2, "VolCoCup", C.f[find_fuel(u->c2)].uni, 0)) < 0)
                return -1;
        }
    }
    if ((r_fal = add_bands("FAL", "FAL", "-", "ENERGIA", "GWh")) < 0 ||
        (r_mer = add_bands("MER", "MER", "-", "PN", "$/MWh")) < 0)
        return -1;
    return 0;
}

static double cota(const Hid *h, double v)
{
    int k;
    if (h->ncur == 1 || v <= h->cv[0])
        return h->cc[0];
    for (k = 1; k < h->ncur; k++)
        if (v <= h->cv[k])
            return h->cc[k - 1] + (h->cc[k] - h->cc[k - 1]) * (v - h->cv[k - 1]) / (h->cv[k] - h->cv[k - 1]);
    return h->cc[h->ncur - 1];
}

static double clamp(double x, double a, double b)
{
    return x < a ? a : x > b ? b : x;
}

static int in_maintenance(const char *id, int anio, int s)
{
    int k;
    for (k = 0; k < C.nm; k++)
        if (!strcmp(C.m[k].id, id) && C.m[k].anio == anio && s >= C.m[k].sd && s <= C.m[k].sh)
            return 1;
    return 0;
}

/* Totals of one scenario and year, for the log. */
typedef struct { double dem, eol, hid, ter, fal, pre; } Tot;

/* One week of one scenario: fills column s of every row and moves the reservoirs on. */
static void week(int yi, int s, int z, double *vol, Tot *t)
{
    int anio = C.y0 + yi, m = month_of_week(s), b, i, k;
    double d[MAXB], res[MAXB], price[MAXB];
    int uo[MAXU];
    double cvp[MAXU], gshare[MAXU], eu[MAXU];

    for (b = 0; b < C.nb; b++) {
        d[b] = C.dem[yi] * C.demmes[m] * C.bf[b];
        res[b] = d[b];
        g_rows[r_dem + 1 + b].v[s] = d[b] * C.bh[b] / 1000.0;
    }

    /* wind */
    for (i = 0; i < C.ne; i++) {
        double p = C.e[i].pot * C.e[i].fc[m];
        for (b = 0; b < C.nb; b++) {
            double q = p < res[b] ? p : res[b];
            res[b] -= q;
            g_rows[r_een[i] + 1 + b].v[s] = q * C.bh[b] / 1000.0;
        }
    }

    /* hydro */
    for (i = 0; i < C.nh; i++) {
        Hid *h = &C.h[i];
        double qin = h->aporte[m] * C.hesc[z][yi], q, e, eleft, pmax, qtur, qver = 0, lo, hi;
        pmax = h->pot < h->coef * h->qmax ? h->pot : h->coef * h->qmax;
        if (h->emb) {
            double vobj = 0.5 * (h->vmin + h->vmax), qmed = 0;
            double qav = qin + (vol[i] - h->vmin) / HM3SEM;
            for (k = 0; k < 12; k++)
                qmed += h->aporte[k] * C.hesc[z][yi] / 12.0;
            q = qmed + (vol[i] - vobj) / (HM3SEM * 26.0);
            if (q > h->qmax) q = h->qmax;
            if (q > qav) q = qav;
            if (q < 0) q = 0;
        } else
            q = qin < h->qmax ? qin : h->qmax;
        e = h->coef * q * HSEM; /* MWh */
        /* shave the residual load: find the level above which the plant's energy fits */
        lo = 0, hi = 0;
        for (b = 0; b < C.nb; b++)
            if (res[b] > hi) hi = res[b];
        for (k = 0; k < 60; k++) {
            double lev = 0.5 * (lo + hi), x = 0;
            for (b = 0; b < C.nb; b++)
                x += clamp(res[b] - lev, 0, pmax) * C.bh[b];
            if (x > e) lo = lev; else hi = lev;
        }
        eleft = e;
        for (b = 0; b < C.nb; b++) {
            double p = clamp(res[b] - hi, 0, pmax);
            res[b] -= p;
            eleft -= p * C.bh[b];
            g_rows[r_hen[i] + 1 + b].v[s] = p * C.bh[b] / 1000.0;
        }
        if (eleft < 0) eleft = 0;
        qtur = (e - eleft) / (h->coef * HSEM);
        if (h->emb) {
            vol[i] += (qin - qtur) * HM3SEM;
            if (vol[i] > h->vmax) {
                qver = (vol[i] - h->vmax) / HM3SEM;
                vol[i] = h->vmax;
            }
            if (vol[i] < h->vmin)
                vol[i] = h->vmin;
        } else
            qver = qin - qtur;
        g_rows[r_hcota[i]].v[s] = cota(h, h->emb ? vol[i] : 0);
        g_rows[r_hqtur[i]].v[s] = qtur;
        g_rows[r_hqapo[i]].v[s] = qin;
        g_rows[r_hqver[i]].v[s] = qver;
    }

    /* thermal: variable cost of the week, then merit order */
    for (i = 0; i < C.nu; i++) {
        Unit *u = &C.u[i];
        double p1 = C.f[find_fuel(u->c1)].precio[yi];
        gshare[i] = 1.0;
        cvp[i] = u->cons1 * p1 + u->om;
        if (u->c2[0]) {
            double p2 = C.f[find_fuel(u->c2)].precio[yi];
            if (!strcmp(u->c1, "G"))
                gshare[i] = C.gas[yi][m];
            cvp[i] = gshare[i] * u->cons1 * p1 + (1 - gshare[i]) * u->cons2 * p2 + u->om;
        }
        g_rows[r_tcvp[i]].v[s] = cvp[i];
        uo[i] = i;
        eu[i] = 0;
    }
    for (i = 1; i < C.nu; i++)
        for (k = i; k > 0 && cvp[uo[k]] < cvp[uo[k - 1]]; k--) {
            int x = uo[k];
            uo[k] = uo[k - 1];
            uo[k - 1] = x;
        }
    for (b = 0; b < C.nb; b++) {
        double r = res[b];
        price[b] = 0;
        for (k = 0; k < C.nu && r > 1e-9; k++) {
            Unit *u = &C.u[uo[k]];
            double cap = in_maintenance(u->id, anio, s) ? 0 : u->pot * u->disp, p;
            p = cap < r ? cap : r;
            if (p <= 0)
                continue;
            r -= p;
            price[b] = cvp[uo[k]];
            eu[uo[k]] += p * C.bh[b];
            g_rows[r_ten[uo[k]] + 1 + b].v[s] = p * C.bh[b] / 1000.0;
        }
        if (r > 1e-9) {
            g_rows[r_fal + 1 + b].v[s] = r * C.bh[b] / 1000.0;
            price[b] = C.cfalla;
        }
        g_rows[r_mer + 1 + b].v[s] = price[b];
    }
    for (i = 0; i < C.nu; i++) {
        Unit *u = &C.u[i];
        g_rows[r_tvol1[i]].v[s] = eu[i] * gshare[i] * u->cons1;
        if (r_tvol2[i] >= 0)
            g_rows[r_tvol2[i]].v[s] = eu[i] * (1 - gshare[i]) * u->cons2;
    }

    /* band 0: the week's total (energy) or hour-weighted mean (price) */
    for (k = 0; k < g_nr; k++) {
        Row *w = &g_rows[k];
        if (w->banda != 0 || k + C.nb >= g_nr || g_rows[k + 1].banda != 1)
            continue;
        w->v[s] = 0;
        for (b = 0; b < C.nb; b++)
            w->v[s] += strcmp(w->var, "PN") ? g_rows[k + 1 + b].v[s] : g_rows[k + 1 + b].v[s] * C.bh[b] / HSEM;
    }

    t->dem += g_rows[r_dem].v[s];
    for (i = 0; i < C.ne; i++) t->eol += g_rows[r_een[i]].v[s];
    for (i = 0; i < C.nh; i++) t->hid += g_rows[r_hen[i]].v[s];
    for (i = 0; i < C.nu; i++) t->ter += g_rows[r_ten[i]].v[s];
    t->fal += g_rows[r_fal].v[s];
    t->pre += g_rows[r_mer].v[s];
}

static void write_row(FILE *f, int caso, int anio, int izz, const Row *w)
{
    int s;
    fprintf(f, "%d;%d;%d;%s;%s;%s;-;%s;%s;-;%d", caso, anio, izz, w->tipo, w->id1, w->id2, w->var, w->uni, w->banda);
    for (s = 1; s <= NSE; s++)
        fprintf(f, ";%.4f", w->v[s]);
    fprintf(f, ";-1\n");
}

static int load_all(void)
{
    if (load_pmargo() || load_bandas() || load_demanda() || load_terpal() || load_mantter() ||
        load_combus() || load_combdisp() || load_hidro() || load_eolpal() || load_falla())
        return -1;
    return 0;
}

/* The run itself. izz <= 0 runs every scenario of pmargo, izz > 0 the first izz of them. */
static int run(int caso, int izz)
{
    char fn[64], ts[32];
    double vol[MAXZ + 1][MAXH];
    int nz, z, y, i, s;
    FILE *f;

    make_dir("report");
    stamp(ts, sizeof ts);
    logw("MARGO (stand-in CyveNia) %s", ts);
    logw("Caso %d", caso);
    say("MARGO: caso %d, lectura de datos", caso);
    if (load_all() || build_rows())
        return -1;
    nz = izz > 0 && izz < C.nz ? izz : C.nz;
    logw("Periodo %d/%d a %d/%d, escenarios 1 a %d, %d bandas", C.y0, C.s0, C.y1, C.s1, nz, C.nb);
    logw("Datos: %d unidades termicas, %d centrales hidraulicas, %d parques eolicos, %d combustibles",
         C.nu, C.nh, C.ne, C.nf);
    say("MARGO: periodo %d/%d a %d/%d, %d escenarios", C.y0, C.s0, C.y1, C.s1, nz);

    snprintf(fn, sizeof fn, "report/C%03d_sini.csv", caso);
    if (!(f = fopen(fn, "w")))
        return fail("no se puede escribir %s", fn);
    fprintf(f, "%d\n%d %d %d %d %d %d\n", caso, C.y0, C.s0, C.y1, C.s1, 1, nz);
    for (i = 0; i < C.nb; i++)
        fprintf(f, "%d\n", (int)lround(C.bh[i]));
    for (i = 0; i < C.nh; i++)
        fprintf(f, "%s%s", i ? ";" : "", C.h[i].id);
    fprintf(f, "\n");
    fclose(f);

    for (z = 1; z <= nz; z++)
        for (i = 0; i < C.nh; i++)
            vol[z][i] = C.h[i].vini;

    for (y = 0; y < C.ny; y++) {
        int anio = C.y0 + y, k;
        snprintf(fn, sizeof fn, "report/C%03d_%drtot.csv", caso, anio);
        if (!(f = fopen(fn, "w")))
            return fail("no se puede escribir %s", fn);
        fprintf(f, "CASO;ANIO;IZZ;TIPO;ID1;ID2;ID3;VAR;UNI;RCAL;BANDA");
        for (s = 1; s <= NSE; s++)
            fprintf(f, ";SE%02d", s);
        fprintf(f, ";PE\n");
        for (z = 1; z <= nz; z++) {
            Tot t = {0, 0, 0, 0, 0, 0};
            int nsem = 0;
            for (k = 0; k < g_nr; k++)
                memset(g_rows[k].v, 0, sizeof g_rows[k].v);
            for (s = 1; s <= NSE; s++)
                if (in_period(anio, s)) {
                    week(y, s, z, vol[z], &t);
                    nsem++;
                }
            for (k = 0; k < g_nr; k++)
                write_row(f, caso, anio, z, &g_rows[k]);
            logw("Anio %d escenario %2d: demanda %9.1f GWh, eolica %8.1f, hidraulica %9.1f, termica %9.1f, "
                 "falla %7.1f GWh, precio medio %7.2f $/MWh",
                 anio, z, t.dem, t.eol, t.hid, t.ter, t.fal, nsem ? t.pre / nsem : 0.0);
        }
        fclose(f);
        logw("Escrito %s (%d filas)", fn, g_nr * nz);
        say("MARGO: anio %d listo", anio);
    }
    logw("Fin normal de la corrida");
    say("MARGO: fin normal, resultados en report/");
    return 0;
}

static int run_logged(int caso, int izz, const char *mode)
{
    locale_t old = c_locale_on();
    int rc;
    if (caso <= 0)
        caso = 1; /* an empty case box gives 0 */
    log_begin(mode);
    rc = run(caso, izz);
    if (rc) {
        logw("ERROR: %s", g_err);
        logw("Fin con error");
        say("MARGO: ERROR: %s", g_err);
    }
    log_end();
    uselocale(old);
    return rc ? 1 : 0;
}

/* ---------------------------------------------------------------- entry points */

EXPORT void SetearCallbackParaWrites(WriteCallback cb)
{
    g_cb = cb;
}

EXPORT void margodll(int64_t caso, int64_t izz, double *iout, int64_t escribirReportes)
{
    int rc;
    (void)escribirReportes; /* the reports are always written */
    rc = run_logged((int)caso, (int)izz, "w");
    if (iout)
        iout[0] = rc;
}

EXPORT int64_t MARGO(int64_t *id)
{
    (void)id;
    return run_logged(1, 0, "w");
}

EXPORT int64_t GENDM(int64_t *id, int64_t *caso)
{
    locale_t old = c_locale_on();
    int c = caso && *caso > 0 ? (int)*caso : 1, rc = 0, y, z, b, s, nz;
    FILE *f = NULL;
    (void)id;
    log_begin("a");
    logw("GENDM: generacion de demanda, caso %d", c);
    if (load_pmargo() || load_bandas() || load_demanda()) {
        rc = -1;
    } else {
        make_dir("report");
        f = fopen("report/gendm.csv", "w");
        if (!f)
            rc = fail("no se puede escribir report/gendm.csv");
    }
    if (!rc) {
        nz = C.nz;
        for (y = 0; y < C.ny; y++)
            for (z = 1; z <= nz; z++)
                for (b = 0; b <= C.nb; b++) {
                    int v;
                    for (v = 0; v < 2; v++) {
                        fprintf(f, "%d;%d;%d;DEM;TOT;-;-;%s;%s;-;%d", c, C.y0 + y, z, v ? "POT" : "ENERGIA",
                                v ? "MW" : "GWh", b);
                        for (s = 1; s <= NSE; s++) {
                            double mw = 0, x = 0;
                            if (in_period(C.y0 + y, s)) {
                                mw = C.dem[y] * C.demmes[month_of_week(s)];
                                if (b > 0)
                                    x = v ? mw * C.bf[b - 1] : mw * C.bf[b - 1] * C.bh[b - 1] / 1000.0;
                                else
                                    x = v ? mw : mw * HSEM / 1000.0;
                            }
                            fprintf(f, ";%.4f", x);
                        }
                        fprintf(f, ";-1\n");
                    }
                }
        fclose(f);
        logw("GENDM: escrito report/gendm.csv (%d anios, %d escenarios, %d bandas)", C.ny, nz, C.nb);
        say("GENDM: demanda de %d a %d escrita en report/gendm.csv", C.y0, C.y1);
    } else {
        logw("GENDM: ERROR: %s", g_err);
        say("GENDM: ERROR: %s", g_err);
    }
    log_end();
    uselocale(old);
    return rc ? 1 : 0;
}

/* The other pre-processors check their inputs and report; they write nothing the program reads. */
static int64_t pre(const char *name, int what)
{
    locale_t old = c_locale_on();
    int rc = 0;
    log_begin("a");
    switch (what) {
    case 0:
        rc = load_pmargo() || load_terpal() || load_mantter() || load_combus();
        if (!rc)
            say("%s: %d unidades termicas, %d mantenimientos, %d combustibles", name, C.nu, C.nm, C.nf);
        break;
    case 1:
        rc = load_pmargo() || load_hidro();
        if (!rc)
            say("%s: %d centrales hidraulicas, %d escenarios hidrologicos", name, C.nh, C.nz);
        break;
    case 2:
        rc = load_eolpal();
        if (!rc)
            say("%s: %d parques eolicos", name, C.ne);
        break;
    case 3:
        rc = load_pmargo() || load_terpal() || load_combus() || load_combdisp();
        if (!rc)
            say("%s: disponibilidad de gas de %d a %d", name, C.y0, C.y1);
        break;
    default:
        say("%s: sin tareas", name);
    }
    if (rc) {
        logw("%s: ERROR: %s", name, g_err);
        say("%s: ERROR: %s", name, g_err);
    } else
        logw("%s: fin normal", name);
    log_end();
    uselocale(old);
    return rc ? 1 : 0;
}

EXPORT int64_t GENTH(int64_t *id) { (void)id; return pre("GENTH", 0); }
EXPORT int64_t GENHY(int64_t *id) { (void)id; return pre("GENHY", 1); }
EXPORT int64_t GENEO(int64_t *id) { (void)id; return pre("GENEO", 2); }
EXPORT int64_t GENGAS(int64_t *id) { (void)id; return pre("GENGAS", 3); }
EXPORT int64_t OSCAR(int64_t *id) { (void)id; return pre("OSCAR", 4); }

EXPORT void LOGGER_mp_inicializarlogger(int64_t *stat)
{
    char ts[32];
    if (!g_logger) {
        make_dir("logs");
        g_logger = fopen("logs/log.log", "a");
    }
    stamp(ts, sizeof ts);
    if (g_logger) {
        fprintf(g_logger, "Logger iniciado %s\n", ts);
        fflush(g_logger);
    }
    if (stat)
        *stat = g_logger ? 0 : 1;
}

EXPORT void LOGGER_mp_finalizarlogger(void)
{
    if (g_logger) {
        fprintf(g_logger, "Logger finalizado\n");
        fclose(g_logger);
        g_logger = NULL;
    }
}
