/* Stand-in for CatalogReaderDll.dll, the manufacturers' catalogue reader. CatalogReader and
   PriceInformation look the part number up in catalog.ini (stubs/native/catalog.ini, copied beside
   this library) under the catalogue code and write the result lines that the designers'
   ReadCatalogTempFile and cPriceLine.getPL parse. Where the real reader has the user pick options,
   this one keeps the options the project already holds (the saved option file in edit mode) and
   otherwise takes each option group's first option. Prices come from the file: CatalogReader's PL
   is the base list price plus the chosen options' prices; PriceInformation gives the base price
   as PL and each priced option as OL, which its caller adds up. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

int GetPrivateProfileStringA(const char *app, const char *key, const char *def, char *ret, int size, const char *file);
char *standin_path(const char *p);

#define MAXOPT 32
typedef struct { char on[64], od[256], og[128], ol[32]; } option;

static const char *catalog_file(void)
{
    static char path[4096];
    Dl_info info;
    char *slash;
    if (!*path && dladdr((void *)catalog_file, &info) && info.dli_fname) {
        snprintf(path, sizeof path - 16, "%s", info.dli_fname);
        slash = strrchr(path, '/');
        strcpy(slash ? slash + 1 : path, "catalog.ini");
    }
    return path;
}

static void get(const char *pn, const char *key, char *buf, int size)
{
    GetPrivateProfileStringA(pn, key, "", buf, size, catalog_file());
}

/* Is the part listed under this catalogue code (its MC= list)? */
static int listed(const char *code, const char *pn)
{
    char mc[256], *t, *save;
    if (!code || !pn || !*pn) return 0;
    get(pn, "MC", mc, sizeof mc);
    for (t = strtok_r(mc, " ,", &save); t; t = strtok_r(NULL, " ,", &save))
        if (strcasecmp(t, code) == 0) return 1;
    return 0;
}

/* Option j of group g ("Gg.j=number|description|price"); 0 when there is none. */
static int group_option(const char *pn, int g, int j, option *o)
{
    char key[32], entry[512], *d, *l;
    snprintf(key, sizeof key, "G%d", g);
    get(pn, key, o->og, sizeof o->og);
    snprintf(key, sizeof key, "G%d.%d", g, j);
    get(pn, key, entry, sizeof entry);
    if (!*o->og || !*entry || !(d = strchr(entry, '|')) || !(l = strchr(d + 1, '|'))) return 0;
    *d++ = 0;
    *l++ = 0;
    snprintf(o->on, sizeof o->on, "%s", entry);
    snprintf(o->od, sizeof o->od, "%s", d);
    snprintf(o->ol, sizeof o->ol, "%s", l);
    return 1;
}

static long cents(const char *s)
{
    long c = 0;
    int frac = -1;
    for (; *s && frac < 2; s++) {
        if (*s == '.') frac = 0;
        else if (*s >= '0' && *s <= '9') {
            c = c * 10 + (*s - '0');
            if (frac >= 0) frac++;
        }
    }
    for (frac = frac < 0 ? 0 : frac; frac < 2; frac++) c *= 10;
    return c;
}

/* Option numbers are parted by spaces, line ends or character 160 (one byte, or two in UTF-8). */
static int tokens(const char *s, char out[][64], int max)
{
    const unsigned char *p = (const unsigned char *)s;
    int n = 0, len;
    while (*p && n < max) {
        while (*p == ' ' || *p == '\t' || *p == '\r' || *p == '\n' || *p == 0xA0 || (*p == 0xC2 && p[1] == 0xA0)) p += *p == 0xC2 ? 2 : 1;
        for (len = 0; p[len] && !strchr(" \t\r\n\xA0", p[len]) && !(p[len] == 0xC2 && p[len + 1] == 0xA0); len++);
        if (!len) break;
        snprintf(out[n++], 64, "%.*s", len > 63 ? 63 : len, (const char *)p);
        p += len;
    }
    return n;
}

static FILE *open_out(const char *file)
{
    char *path = standin_path(file ? file : "");
    FILE *f = fopen(path, "wb");
    free(path);
    return f;
}

static void write_part(FILE *f, const char *pn, long price, int all)
{
    char buf[256];
    const char *keys[] = {"PD", "WT", "VO", "PZ", "IM", "CG"};
    int i;
    fprintf(f, "PN=%s\r\n", pn);
    for (i = 0; i < (all ? 6 : 1); i++) {
        get(pn, keys[i], buf, sizeof buf);
        fprintf(f, "%s=%s\r\n", keys[i], buf);
        if (i == 0) fprintf(f, "PL=%ld.%02ld\r\n", price / 100, price % 100);
    }
}

long CatalogReader(const char *pM, const char *pP, const char *pT1, const char *pT2, const char *pT3,
                   const char *pT4, const char *pT5, const char *pZ, const char *pX, const char *pY,
                   int bF, int bS, const char *pI, int nPID, int bPO, const char *mfg, const char *partnum)
{
    char saved[4096] = "", held[MAXOPT][64], base[32], *path;
    option chosen[10], o;
    int nheld = 0, groups, g, j, k;
    long price;
    FILE *x = open_out(pX), *y;
    if (!x) return 0;
    if (!listed(pM, pP)) {
        fclose(x);
        return 0;
    }
    path = standin_path(pY ? pY : "");
    if ((y = fopen(path, "rb"))) {
        saved[fread(saved, 1, sizeof saved - 1, y)] = 0;
        fclose(y);
        nheld = tokens(saved, held, MAXOPT);
    }
    free(path);
    get(pP, "PL", base, sizeof base);
    price = cents(base);
    for (groups = 0; groups < 10 && group_option(pP, groups, 1, &chosen[groups]); groups++) {
        for (j = 1; group_option(pP, groups, j, &o); j++)
            for (k = 0; k < nheld; k++)
                if (strcasecmp(held[k], o.on) == 0) chosen[groups] = o;
        price += cents(chosen[groups].ol);
    }
    write_part(x, pP, price, 1);
    for (g = 0; g < groups; g++)
        fprintf(x, "G%d=%s\r\nPO=%d\r\nOG=%s\r\nON=%s\r\nOD=%s\r\nOL=%s\r\n", g, chosen[g].og, g + 1,
                chosen[g].og, chosen[g].on, chosen[g].od, chosen[g].ol);
    fclose(x);
    return 1;
}

long PriceInformation(const char *chPN, const char *chMFC, const char *chPZ, const char *chON, const char *chOD,
                      const char *chPL, const char *chPD, const char *lpsTempFile, int bUpdatePD, int nPID)
{
    char held[MAXOPT][64], base[32], line[4][4096] = {"", "", "", ""};
    const char *sep[4] = {"\xA0", "\x02", "\xA0", "\xA0"};
    option o;
    int nheld, n = 0, g, j, k, i;
    FILE *f = open_out(lpsTempFile);
    if (!f) return 0;
    if (!listed(chMFC, chPN)) {
        fclose(f);
        return 0;
    }
    get(chPN, "PL", base, sizeof base);
    write_part(f, chPN, cents(base), 0);
    nheld = tokens(chON ? chON : "", held, MAXOPT);
    for (k = 0; k < nheld; k++)
        for (g = 0; g < 10; g++)
            for (j = 1; group_option(chPN, g, j, &o); j++)
                if (strcasecmp(held[k], o.on) == 0) {
                    const char *v[4] = {o.on, o.od, o.og, o.ol};
                    for (i = 0; i < 4; i++) {
                        if (n) strcat(line[i], sep[i]);
                        strncat(line[i], v[i], sizeof line[i] - strlen(line[i]) - 2);
                    }
                    n++;
                }
    fprintf(f, "ON=%s\r\nOD=%s\r\nOG=%s\r\nOL=%s\r\n", line[0], line[1], line[2], line[3]);
    fclose(f);
    return 1;
}
