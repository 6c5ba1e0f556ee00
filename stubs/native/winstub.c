/*
 * Stand-in for two Windows DLLs the programs call through P/Invoke (design.md, Stand-ins 3):
 *  - KERNEL32.DLL GetPrivateProfileString / WritePrivateProfileString: read and write real INI
 *    files (backslashes in the path are made slashes; strings arrive as UTF-8 under Mono).
 *  - Rockey4ND.dll Rockey: the USB licence key. No key is present here: every call answers
 *    ERR_NO_ROCKEY (3), so the programs' licence check stays in force.
 * Built by the build with gcc as libwinstub.so; a <dllmap> in each program's .exe.config maps
 * both DLL names to it.
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <ctype.h>

#define ERR_NO_ROCKEY 3

short Rockey(unsigned short func, unsigned short *handle, unsigned int *lp1, unsigned int *lp2,
             unsigned short *p1, unsigned short *p2, unsigned short *p3, unsigned short *p4,
             unsigned char *buffer)
{
    (void)func; (void)handle; (void)lp1; (void)lp2; (void)p1; (void)p2; (void)p3; (void)p4; (void)buffer;
    return ERR_NO_ROCKEY;
}

static char *unix_path(const char *path)
{
    char *p = strdup(path ? path : ""), *c;
    for (c = p; *c; c++) if (*c == '\\') *c = '/';
    return p;
}

/* Reads the whole file into lines (without line ends); returns the count, -1 when missing. */
static int read_lines(const char *file, char ***out)
{
    FILE *f = fopen(file, "rb");
    char buf[8192];
    int n = 0, cap = 64;
    char **lines;
    if (!f) { *out = NULL; return -1; }
    lines = malloc(cap * sizeof(char *));
    while (fgets(buf, sizeof buf, f)) {
        size_t len = strlen(buf);
        while (len && (buf[len - 1] == '\n' || buf[len - 1] == '\r')) buf[--len] = 0;
        if (n == cap) { cap *= 2; lines = realloc(lines, cap * sizeof(char *)); }
        lines[n++] = strdup(buf);
    }
    fclose(f);
    *out = lines;
    return n;
}

static void free_lines(char **lines, int n)
{
    int i;
    for (i = 0; i < n; i++) free(lines[i]);
    free(lines);
}

static char *trim(char *s)
{
    char *e;
    while (*s == ' ' || *s == '\t') s++;
    e = s + strlen(s);
    while (e > s && (e[-1] == ' ' || e[-1] == '\t')) *--e = 0;
    return s;
}

/* 1 when the line is "[section]", and the section name is copied to name. */
static int section_of(const char *line, char *name, size_t size)
{
    char tmp[1024], *t, *end;
    strncpy(tmp, line, sizeof tmp - 1); tmp[sizeof tmp - 1] = 0;
    t = trim(tmp);
    if (*t != '[' || !(end = strchr(t, ']'))) return 0;
    *end = 0;
    strncpy(name, trim(t + 1), size - 1); name[size - 1] = 0;
    return 1;
}

/* 1 when the line is "key=value" for the key, with a pointer to the value in value. */
static int key_of(char *line, const char *key, char **value)
{
    char *eq = strchr(line, '='), save;
    int match;
    if (!eq || line[0] == ';') return 0;
    save = *eq; *eq = 0;
    {
        char tmp[1024];
        strncpy(tmp, line, sizeof tmp - 1); tmp[sizeof tmp - 1] = 0;
        match = strcasecmp(trim(tmp), key) == 0;
    }
    *eq = save;
    if (match) *value = eq + 1;
    return match;
}

static int copy_out(const char *value, char *ret, int size)
{
    int len = (int)strlen(value);
    if (size <= 0 || !ret) return 0;
    if (len > size - 1) {
        len = size - 1;
        while (len > 0 && ((unsigned char)value[len] & 0xC0) == 0x80) len--; /* whole UTF-8 chars */
    }
    memcpy(ret, value, len);
    ret[len] = 0;
    return len;
}

int GetPrivateProfileString(const char *app, const char *key, const char *def, char *ret, int size, const char *file)
{
    char **lines, name[1024], *value, *path = unix_path(file);
    int n = read_lines(path, &lines), i, in = 0, result = -1;
    free(path);
    for (i = 0; i < n && result < 0; i++) {
        if (section_of(lines[i], name, sizeof name)) { in = app && strcasecmp(name, app) == 0; continue; }
        if (in && key && key_of(lines[i], key, &value)) {
            char *v = trim(value);
            size_t l = strlen(v);
            if (l >= 2 && (v[0] == '"' || v[0] == '\'') && v[l - 1] == v[0]) { v[l - 1] = 0; v++; }
            result = copy_out(v, ret, size);
        }
    }
    if (n >= 0) free_lines(lines, n);
    return result >= 0 ? result : copy_out(def ? def : "", ret, size);
}

/* Mono passes the strings of both the ANSI and the Auto declarations as UTF-8 on Linux. */
int WritePrivateProfileString(const char *app, const char *key, const char *value, const char *file)
{
    char **lines, name[1024], *v, *path = unix_path(file);
    int n = read_lines(path, &lines), i, in = 0, sec_end = -1, found = 0;
    FILE *f;
    if (!app) { free(path); if (n >= 0) free_lines(lines, n); return 0; }
    if (n < 0) n = 0;
    f = fopen(path, "wb");
    free(path);
    if (!f) { free_lines(lines, n); return 0; }
    for (i = 0; i < n; i++) {
        if (section_of(lines[i], name, sizeof name)) {
            if (in && !found && key && value) { fprintf(f, "%s=%s\r\n", key, value); found = 1; }
            in = strcasecmp(name, app) == 0;
            if (in) sec_end = i;
            if (in && !key) continue;            /* section deleted */
        } else if (in) {
            if (!key) continue;
            if (key_of(lines[i], key, &v)) {
                found = 1;
                if (value) fprintf(f, "%s=%s\r\n", key, value);
                continue;
            }
        }
        fprintf(f, "%s\r\n", lines[i]);
    }
    if (!found && key && value) {
        if (sec_end < 0) fprintf(f, "[%s]\r\n", app);
        fprintf(f, "%s=%s\r\n", key, value);
    }
    fclose(f);
    free_lines(lines, n);
    return 1;
}
