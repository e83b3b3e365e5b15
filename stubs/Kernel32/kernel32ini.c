/* Stands in for the Windows KERNEL32 profile (ini file) functions that cls_Log declares:
 * GetPrivateProfileString, WritePrivateProfileString, GetPrivateProfileInt.
 * Mono maps "KERNEL32.DLL" to this library with a <dllmap> in the program's .config; strings arrive as UTF-8
 * (Mono marshals Ansi and Auto strings as UTF-8 on Unix). Backslashes in the file path are taken as '/'.
 * Build: gcc -shared -fPIC -O2 -o bin/libkernel32ini.so stubs/Kernel32/kernel32ini.c */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

typedef struct { char **v; int n, cap; } lines_t;

/* Visual Basic passes a Declare's String arguments by reference, and Mono copies each back after the call by
 * decoding as many bytes as the string had characters. With multi-byte UTF-8 that cuts a character, so before
 * returning, each argument buffer is made valid for that length: the characters that fit, then spaces. */
static void fit_for_copy_back(char *s)
{
    if (!s) return;
    size_t bytes = strlen(s), units = 0;
    for (const unsigned char *c = (const unsigned char *)s; *c; c++)
    {
        if ((*c & 0xC0) != 0x80) units++;
        if ((*c & 0xF8) == 0xF0) units++; /* a surrogate pair */
    }
    if (units >= bytes) return;
    size_t keep = 0, i = 0;
    while (i < bytes)
    {
        size_t len = 1;
        unsigned char c = (unsigned char)s[i];
        if (c >= 0xF0) len = 4; else if (c >= 0xE0) len = 3; else if (c >= 0xC0) len = 2;
        if (i + len > units) break;
        i += len; keep = i;
    }
    memset(s + keep, ' ', units - keep);
    s[units] = 0;
}

static char *unix_path(const char *p)
{
    char *s = strdup(p ? p : "");
    for (char *c = s; *c; c++) if (*c == '\\') *c = '/';
    return s;
}

static void push(lines_t *l, const char *s, size_t len)
{
    if (l->n == l->cap) { l->cap = l->cap ? l->cap * 2 : 32; l->v = realloc(l->v, sizeof(char *) * l->cap); }
    char *c = malloc(len + 1); memcpy(c, s, len); c[len] = 0;
    l->v[l->n++] = c;
}

static void insert_at(lines_t *l, int at, const char *s)
{
    push(l, s, strlen(s));
    char *last = l->v[l->n - 1];
    memmove(l->v + at + 1, l->v + at, sizeof(char *) * (l->n - 1 - at));
    l->v[at] = last;
}

static void remove_at(lines_t *l, int at)
{
    free(l->v[at]);
    memmove(l->v + at, l->v + at + 1, sizeof(char *) * (l->n - at - 1));
    l->n--;
}

static void free_lines(lines_t *l) { for (int i = 0; i < l->n; i++) free(l->v[i]); free(l->v); }

static void load(const char *file, lines_t *l)
{
    char *path = unix_path(file);
    FILE *f = fopen(path, "rb");
    free(path);
    if (!f) return;
    fseek(f, 0, SEEK_END); long size = ftell(f); fseek(f, 0, SEEK_SET);
    if (size < 0) { fclose(f); return; } /* a folder */
    char *buf = malloc(size + 1);
    size = (long)fread(buf, 1, size, f); buf[size] = 0;
    fclose(f);
    char *p = buf, *end = buf + size;
    while (p < end)
    {
        char *nl = memchr(p, '\n', end - p);
        size_t len = nl ? (size_t)(nl - p) : (size_t)(end - p);
        if (len > 0 && p[len - 1] == '\r') len--;
        push(l, p, len);
        p = nl ? nl + 1 : end;
    }
    free(buf);
}

static int save(const char *file, lines_t *l)
{
    char *path = unix_path(file);
    FILE *f = fopen(path, "wb");
    free(path);
    if (!f) return 0;
    for (int i = 0; i < l->n; i++) { fputs(l->v[i], f); fputs("\r\n", f); }
    return fclose(f) == 0;
}

/* trimmed copy of s[0..len) */
static char *trim(const char *s, size_t len)
{
    while (len && isspace((unsigned char)*s)) { s++; len--; }
    while (len && isspace((unsigned char)s[len - 1])) len--;
    char *c = malloc(len + 1); memcpy(c, s, len); c[len] = 0;
    return c;
}

/* section name of a "[name]" line, or NULL */
static char *section_of(const char *line)
{
    const char *s = line;
    while (isspace((unsigned char)*s)) s++;
    if (*s != '[') return NULL;
    const char *e = strchr(s, ']');
    if (!e) return NULL;
    return trim(s + 1, e - s - 1);
}

/* key of a "key=value" line, or NULL */
static char *key_of(const char *line)
{
    const char *eq = strchr(line, '=');
    if (!eq || *line == ';') return NULL;
    return trim(line, eq - line);
}

static int find_section(lines_t *l, const char *app)
{
    for (int i = 0; i < l->n; i++)
    {
        char *s = section_of(l->v[i]);
        int hit = s && strcasecmp(s, app) == 0;
        free(s);
        if (hit) return i;
    }
    return -1;
}

/* line index of key in the section starting at sec, or -1; *end = index after the section's last line */
static int find_key(lines_t *l, int sec, const char *key, int *end)
{
    int i = sec + 1, found = -1;
    for (; i < l->n; i++)
    {
        char *s = section_of(l->v[i]);
        if (s) { free(s); break; }
        if (found < 0 && key)
        {
            char *k = key_of(l->v[i]);
            if (k && strcasecmp(k, key) == 0) found = i;
            free(k);
        }
    }
    if (end) *end = i;
    return found;
}

static int copy_out(char *buf, int size, const char *src, size_t len)
{
    if (!buf || size <= 0) return 0;
    if ((int)len > size - 1) len = size - 1;
    memcpy(buf, src, len); buf[len] = 0;
    return (int)len;
}

static int get_string(const char *app, const char *key, const char *def, char *buf, int size, const char *file)
{
    lines_t l = {0};
    load(file, &l);
    int ret;
    if (!app || !key) ret = copy_out(buf, size, "", 0); /* listing sections or keys: cls_Log never asks */
    else
    {
        int sec = find_section(&l, app), at = sec >= 0 ? find_key(&l, sec, key, NULL) : -1;
        char *val;
        if (at >= 0)
        {
            const char *eq = strchr(l.v[at], '=') + 1;
            val = trim(eq, strlen(eq));
            size_t n = strlen(val);
            if (n >= 2 && (val[0] == '"' || val[0] == '\'') && val[n - 1] == val[0]) { memmove(val, val + 1, n - 2); val[n - 2] = 0; }
        }
        else val = trim(def ? def : "", def ? strlen(def) : 0);
        ret = copy_out(buf, size, val, strlen(val));
        free(val);
    }
    free_lines(&l);
    return ret;
}

int GetPrivateProfileString(char *app, char *key, char *def, char *buf, int size, char *file)
{
    int ret = get_string(app, key, def, buf, size, file);
    fit_for_copy_back(app); fit_for_copy_back(key); fit_for_copy_back(def); fit_for_copy_back(file);
    return ret;
}

unsigned int GetPrivateProfileInt(char *app, char *key, int def, char *file)
{
    char buf[64];
    unsigned int ret;
    if (get_string(app, key, "\x01", buf, sizeof buf, file) == 1 && buf[0] == 1) ret = (unsigned int)def;
    else ret = (unsigned int)strtol(buf, NULL, 10);
    fit_for_copy_back(app); fit_for_copy_back(key); fit_for_copy_back(file);
    return ret;
}

static int write_string(const char *app, const char *key, const char *str, const char *file)
{
    if (!app) return 1; /* flush request: nothing is cached */
    lines_t l = {0};
    load(file, &l);
    int sec = find_section(&l, app), end = 0;
    if (!key)
    {
        if (sec >= 0) { find_key(&l, sec, NULL, &end); while (end-- > sec) remove_at(&l, sec); }
    }
    else
    {
        int at = sec >= 0 ? find_key(&l, sec, key, &end) : -1;
        if (!str) { if (at >= 0) remove_at(&l, at); }
        else
        {
            size_t n = strlen(key) + strlen(str) + 2;
            char *line = malloc(n);
            snprintf(line, n, "%s=%s", key, str);
            if (at >= 0) { free(l.v[at]); l.v[at] = line; line = NULL; }
            else if (sec >= 0) insert_at(&l, end, line);
            else
            {
                size_t m = strlen(app) + 3;
                char *head = malloc(m);
                snprintf(head, m, "[%s]", app);
                push(&l, head, strlen(head));
                push(&l, line, strlen(line));
                free(head);
            }
            free(line);
        }
    }
    int ok = save(file, &l);
    free_lines(&l);
    return ok;
}

int WritePrivateProfileString(char *app, char *key, char *str, char *file)
{
    int ret = write_string(app, key, str, file);
    fit_for_copy_back(app); fit_for_copy_back(key); fit_for_copy_back(str); fit_for_copy_back(file);
    return ret;
}
