/* Stand-in for the two kernel32 INI functions that the forms declare
   (GetPrivateProfileStringA, WritePrivateProfileStringA), so that Mono can
   load "kernel32" as libkernel32.so. Strings arrive as UTF-8; Windows paths
   with backslashes are turned into slashes. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <ctype.h>

static char *unix_path(const char *name)
{
    char *p = strdup(name), *c;
    for (c = p; *c; c++)
        if (*c == '\\') *c = '/';
    return p;
}

static char *read_file(const char *name)
{
    char *path = unix_path(name), *data = NULL;
    FILE *f = fopen(path, "rb");
    free(path);
    if (!f) return NULL;
    fseek(f, 0, SEEK_END);
    long n = ftell(f);
    fseek(f, 0, SEEK_SET);
    /* A folder opens too, but has no size to read: it reads as a missing file. */
    if (n < 0 || !(data = malloc(n + 1))) {
        fclose(f);
        return NULL;
    }
    n = (long)fread(data, 1, n, f);
    data[n] = 0;
    fclose(f);
    return data;
}

/* VB passes a Declare's strings ByRef, so Mono copies each one back after the call, decoding as
   many bytes as the string had characters; a string with non-ASCII characters would then end in
   the middle of a character and throw. The inputs are only read, so once read they are blanked. */
static void blank(char *s)
{
    if (s) memset(s, ' ', strlen(s));
}

/* Trims the range [*s, *e) of white space. */
static void trim(const char **s, const char **e)
{
    while (*s < *e && isspace((unsigned char)**s)) (*s)++;
    while (*e > *s && isspace((unsigned char)(*e)[-1])) (*e)--;
}

static int same(const char *s, const char *e, const char *name)
{
    size_t n = strlen(name);
    return (size_t)(e - s) == n && strncasecmp(s, name, n) == 0;
}

/* Finds the line of key in section. Sets *line and *next to the line's start and the start of the
   following line; when the key is missing, *line is NULL and *next is where the section ends
   (or NULL when the section is missing). */
static void find(const char *data, const char *section, const char *key, const char **line, const char **next)
{
    const char *p = data;
    int in = 0;
    *line = NULL;
    *next = NULL;
    while (*p) {
        const char *end = strchr(p, '\n'), *s = p, *e;
        const char *after = end ? end + 1 : p + strlen(p);
        e = end ? end : after;
        trim(&s, &e);
        if (s < e && *s == '[') {
            const char *ns = s + 1, *ne = memchr(ns, ']', e - ns);
            if (in) return;
            if (ne) { trim(&ns, &ne); in = same(ns, ne, section); }
            if (in) *next = after;
        } else if (in) {
            const char *eq = memchr(s, '=', e - s);
            if (eq) {
                const char *ks = s, *ke = eq;
                trim(&ks, &ke);
                if (same(ks, ke, key)) { *line = p; *next = after; return; }
            }
            if (s < e) *next = after;
        }
        p = after;
    }
}

int GetPrivateProfileStringA(char *section, char *key, char *def, char *buf, int size, char *file)
{
    char *data = read_file(file);
    const char *line = NULL, *next, *s, *e;
    size_t n;
    if (size <= 0) return 0;
    if (data) find(data, section, key, &line, &next);
    if (line) {
        s = strchr(line, '=') + 1;
        e = strchr(s, '\n');
        if (!e) e = s + strlen(s);
        trim(&s, &e);
    } else {
        s = def ? def : "";
        e = s + strlen(s);
    }
    n = e - s;
    if (n > (size_t)size - 1) {
        n = size - 1;
        while (n > 0 && ((unsigned char)s[n] & 0xC0) == 0x80) n--;
    }
    memcpy(buf, s, n);
    buf[n] = 0;
    free(data);
    blank(section);
    blank(key);
    blank(def);
    blank(file);
    return (int)n;
}

int WritePrivateProfileStringA(char *section, char *key, char *value, char *file)
{
    char *data = read_file(file), *path = unix_path(file);
    const char *line = NULL, *next = NULL;
    FILE *f = NULL;
    if (!data) data = strdup("");
    find(data, section, key, &line, &next);
    f = fopen(path, "wb");
    if (f) {
        if (line) {
            fwrite(data, 1, line - data, f);
            fprintf(f, "%s=%s\r\n%s", key, value ? value : "", next);
        } else if (next) {
            fwrite(data, 1, next - data, f);
            if (next > data && next[-1] != '\n') fputs("\r\n", f);
            fprintf(f, "%s=%s\r\n%s", key, value ? value : "", next);
        } else {
            size_t n = strlen(data);
            fputs(data, f);
            if (n && data[n - 1] != '\n') fputs("\r\n", f);
            fprintf(f, "[%s]\r\n%s=%s\r\n", section, key, value ? value : "");
        }
        fclose(f);
    }
    free(path);
    free(data);
    blank(section);
    blank(key);
    blank(value);
    blank(file);
    return f != NULL;
}
