/* Stand-in for kernel32.dll, which Mono on Linux lacks: the profile calls GetPrivateProfileStringA
   and WritePrivateProfileStringA as a real INI reader and writer (sections and keys matched without
   regard to case, '\' taken as a path separator and a drive letter dropped, as MONO_IOMAP does for
   managed code), and GetTempPathA. */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

/* "C:\dir\file.ini" -> "/dir/file.ini"; the caller frees the result. */
char *standin_path(const char *p)
{
    char *s, *q;
    if (isalpha((unsigned char)p[0]) && p[1] == ':') p += 2;
    s = strdup(p);
    for (q = s; *q; q++)
        if (*q == '\\') *q = '/';
    return s;
}

static char *trim(char *s)
{
    char *e;
    while (isspace((unsigned char)*s)) s++;
    e = s + strlen(s);
    while (e > s && isspace((unsigned char)e[-1])) *--e = 0;
    return s;
}

/* The file's lines without their line ends; *n is 0 for a missing file. */
static char **read_lines(const char *file, int *n)
{
    char *path = standin_path(file), *line = NULL, **v = NULL;
    size_t cap = 0;
    ssize_t len;
    FILE *f = fopen(path, "rb");
    *n = 0;
    free(path);
    if (!f) return NULL;
    while ((len = getline(&line, &cap, f)) >= 0) {
        while (len > 0 && (line[len - 1] == '\n' || line[len - 1] == '\r')) line[--len] = 0;
        v = realloc(v, (*n + 1) * sizeof *v);
        v[(*n)++] = strdup(line);
    }
    free(line);
    fclose(f);
    return v;
}

static void free_lines(char **v, int n)
{
    while (n > 0) free(v[--n]);
    free(v);
}

/* Section header name of a line, or NULL. Uses buf as scratch. */
static char *section_of(const char *line, char *buf, size_t size)
{
    char *s, *e;
    snprintf(buf, size, "%s", line);
    s = trim(buf);
    if (*s != '[' || !(e = strchr(s, ']'))) return NULL;
    *e = 0;
    return trim(s + 1);
}

/* Key of a "key=value" line, or NULL; *value points at the value. Uses buf as scratch. */
static char *key_of(const char *line, char *buf, size_t size, char **value)
{
    char *eq;
    snprintf(buf, size, "%s", line);
    if (!(eq = strchr(buf, '='))) return NULL;
    *eq = 0;
    *value = trim(eq + 1);
    return trim(buf);
}

/* Finds [app] in the lines: *start is its header line, *end the line after its last line. */
static int find_section(char **v, int n, const char *app, int *start, int *end)
{
    char buf[4096], *name;
    int i;
    *start = -1;
    for (i = 0; i < n; i++) {
        if (!(name = section_of(v[i], buf, sizeof buf))) continue;
        if (*start >= 0) break;
        if (strcasecmp(name, app) == 0) *start = i;
    }
    *end = i;
    return *start >= 0;
}

static int find_key(char **v, int start, int end, const char *key, char *buf, size_t size, char **value)
{
    char *k, *val;
    int i;
    for (i = start + 1; i < end; i++)
        if ((k = key_of(v[i], buf, size, &val)) && strcasecmp(k, key) == 0) {
            *value = val;
            return i;
        }
    return -1;
}

int GetPrivateProfileStringA(const char *app, const char *key, const char *def, char *ret, int size, const char *file)
{
    char buf[4096], dbuf[4096], *value;
    int n = 0, start, end, len;
    char **v = NULL;
    if (size <= 0) return 0;
    snprintf(dbuf, sizeof dbuf, "%s", def ? def : "");
    value = trim(dbuf);
    if (app && key && file) {
        v = read_lines(file, &n);
        if (find_section(v, n, app, &start, &end) && find_key(v, start, end, key, buf, sizeof buf, &value) >= 0) {
            len = strlen(value);
            if (len >= 2 && value[0] == '"' && value[len - 1] == '"') {
                value[len - 1] = 0;
                value++;
            }
        }
    }
    len = strlen(value);
    if (len > size - 1) len = size - 1;
    memcpy(ret, value, len);
    ret[len] = 0;
    free_lines(v, n);
    return len;
}

/* A NULL key removes the section, a NULL value removes the key, as on Windows. */
int WritePrivateProfileStringA(const char *app, const char *key, const char *val, const char *file)
{
    char buf[4096] = "", *value, *path, *line = NULL;
    int n, i, start, end, at, skip_from = -1, skip_to = -1;
    char **v;
    FILE *f;
    if (!app || !file) return 0;
    v = read_lines(file, &n);
    if (val && key && (line = malloc(strlen(key) + strlen(val) + 2))) sprintf(line, "%s=%s", key, val);
    if (!find_section(v, n, app, &start, &end)) {
        start = -1;
        at = n;
    } else if (!key) {
        skip_from = start;
        skip_to = end;
        at = -1;
    } else if ((i = find_key(v, start, end, key, buf, sizeof buf, &value)) >= 0) {
        skip_from = i;
        skip_to = i + 1;
        at = i;
    } else {
        for (at = end; at > start + 1 && *trim(strncpy(buf, v[at - 1], sizeof buf - 1)) == 0; at--);
    }
    path = standin_path(file);
    f = fopen(path, "wb");
    free(path);
    if (!f) {
        free(line);
        free_lines(v, n);
        return 0;
    }
    for (i = 0; i <= n; i++) {
        if (i == at && line) {
            if (start < 0) fprintf(f, "[%s]\r\n", app);
            fprintf(f, "%s\r\n", line);
        }
        if (i < n && (i < skip_from || i >= skip_to)) fprintf(f, "%s\r\n", v[i]);
    }
    fclose(f);
    free(line);
    free_lines(v, n);
    return 1;
}

int GetTempPathA(int size, char *buf)
{
    const char *t = getenv("TMPDIR");
    char dir[4096];
    int len;
    snprintf(dir, sizeof dir - 1, "%s", t && *t ? t : "/tmp");
    len = strlen(dir);
    if (dir[len - 1] != '/') strcpy(dir + len++, "/");
    if (len + 1 > size) return len + 1;
    memcpy(buf, dir, len + 1);
    return len;
}
