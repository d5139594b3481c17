/* Stand-in for the Windows calls the two programs declare: the profile (INI) API of
 * kernel32.dll, user32's SendMessage and uxtheme's SetWindowTheme. Each program's App.config
 * maps those DLL names to this library (libwinapi.so) under Mono.
 * Mono hands the strings of a Visual Basic Declare over as UTF-8 and reads the returned buffer
 * back as UTF-8, so this library works in UTF-8 and converts files in UTF-16LE with a BOM (as
 * writeINI creates them) on reading and writing; plain files stay UTF-8. The profile calls do
 * real reads and writes: section and key names match without regard to case, a NULL key lists
 * a section's keys, a NULL value deletes the key. Paths may arrive with backslashes. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <stdint.h>

/* A file held as UTF-8 text in memory, and whether it is UTF-16 on disk. */
typedef struct { char *text; size_t len; int utf16; } inifile;

static FILE *openpath(const char *path, const char *mode)
{
    char *p = strdup(path), *c;
    for (c = p; *c; c++) if (*c == '\\') *c = '/';
    FILE *fp = fopen(p, mode);
    free(p);
    return fp;
}

static int load(const char *path, inifile *f)
{
    FILE *fp = openpath(path, "rb");
    f->text = malloc(1); f->len = 0; f->utf16 = 1;
    if (!fp) return 0;
    fseek(fp, 0, SEEK_END);
    long size = ftell(fp);
    fseek(fp, 0, SEEK_SET);
    unsigned char *raw = malloc(size + 1);
    size = (long)fread(raw, 1, size, fp);
    fclose(fp);
    if (size >= 2 && raw[0] == 0xFF && raw[1] == 0xFE) {
        f->text = realloc(f->text, size * 2 + 1);
        for (long i = 2; i + 1 < size; i += 2) {
            unsigned c = raw[i] | (raw[i + 1] << 8);
            if (c < 0x80) f->text[f->len++] = c;
            else if (c < 0x800) { f->text[f->len++] = 0xC0 | (c >> 6); f->text[f->len++] = 0x80 | (c & 0x3F); }
            else { f->text[f->len++] = 0xE0 | (c >> 12); f->text[f->len++] = 0x80 | ((c >> 6) & 0x3F); f->text[f->len++] = 0x80 | (c & 0x3F); }
        }
    } else {
        long skip = (size >= 3 && raw[0] == 0xEF && raw[1] == 0xBB && raw[2] == 0xBF) ? 3 : 0;
        f->utf16 = size == 0;
        f->text = realloc(f->text, size + 1);
        memcpy(f->text, raw + skip, size - skip);
        f->len = size - skip;
    }
    free(raw);
    return 1;
}

static void save(const char *path, const inifile *f)
{
    FILE *fp = openpath(path, "wb");
    if (!fp) return;
    if (!f->utf16) { fwrite(f->text, 1, f->len, fp); fclose(fp); return; }
    fputc(0xFF, fp); fputc(0xFE, fp);
    for (size_t i = 0; i < f->len;) {
        unsigned char c = f->text[i];
        unsigned u;
        if (c < 0x80) u = c, i += 1;
        else if ((c & 0xE0) == 0xC0) u = ((c & 0x1F) << 6) | (f->text[i + 1] & 0x3F), i += 2;
        else u = ((c & 0x0F) << 12) | ((f->text[i + 1] & 0x3F) << 6) | (f->text[i + 2] & 0x3F), i += 3;
        fputc(u & 0xFF, fp); fputc(u >> 8, fp);
    }
    fclose(fp);
}

/* One line of the file: where it starts and ends, and what it holds. */
typedef struct { size_t start, end, next; const char *name; size_t namelen; const char *value; size_t valuelen; int section; } line;

static void trim(const char **s, size_t *n)
{
    while (*n && ((*s)[0] == ' ' || (*s)[0] == '\t')) { (*s)++; (*n)--; }
    while (*n && ((*s)[*n - 1] == ' ' || (*s)[*n - 1] == '\t' || (*s)[*n - 1] == '\r')) (*n)--;
}

static int same(const char *a, size_t an, const char *b)
{
    return an == strlen(b) && strncasecmp(a, b, an) == 0;
}

static int nextline(const inifile *f, size_t pos, line *l)
{
    if (pos >= f->len) return 0;
    size_t e = pos;
    while (e < f->len && f->text[e] != '\n') e++;
    l->start = pos; l->end = e; l->next = e < f->len ? e + 1 : e;
    const char *s = f->text + pos;
    size_t n = e - pos;
    trim(&s, &n);
    l->section = 0; l->name = NULL; l->namelen = 0; l->value = NULL; l->valuelen = 0;
    if (n && s[0] == '[') {
        size_t k = 1;
        while (k < n && s[k] != ']') k++;
        l->section = 1; l->name = s + 1; l->namelen = k - 1;
        trim(&l->name, &l->namelen);
    } else if (n && s[0] != ';') {
        size_t k = 0;
        while (k < n && s[k] != '=') k++;
        l->name = s; l->namelen = k;
        trim(&l->name, &l->namelen);
        if (k < n) { l->value = s + k + 1; l->valuelen = n - k - 1; trim(&l->value, &l->valuelen); }
    }
    return 1;
}

/* The position after a section's header line, or -1. */
static long findsection(const inifile *f, const char *sec)
{
    line l;
    for (size_t pos = 0; nextline(f, pos, &l); pos = l.next)
        if (l.section && same(l.name, l.namelen, sec)) return (long)l.next;
    return -1;
}

/* Characters, not bytes, in n bytes of UTF-8: the count that the caller's Left() expects. */
static int chars(const char *s, size_t n)
{
    int c = 0;
    for (size_t i = 0; i < n; i++) if ((s[i] & 0xC0) != 0x80) c++;
    return c;
}

int GetPrivateProfileStringW(const char *app, const char *key, const char *def, char *buf, int size, const char *file)
{
    inifile f;
    line l;
    size_t out = 0;
    load(file, &f);
    long pos = app ? findsection(&f, app) : -1;
    if (!key) {
        /* Every key name of the section, each ended by a null, and one more null at the end. */
        for (; pos >= 0 && nextline(&f, pos, &l) && !l.section; pos = l.next)
            if (l.namelen && out + l.namelen + 2 <= (size_t)size) {
                memcpy(buf + out, l.name, l.namelen);
                out += l.namelen;
                buf[out++] = 0;
            }
        buf[out] = 0;
        free(f.text);
        return chars(buf, out);
    }
    const char *v = def ? def : "";
    size_t n = strlen(v);
    while (n && v[n - 1] == ' ') n--;
    for (; pos >= 0 && nextline(&f, pos, &l) && !l.section; pos = l.next)
        if (l.value && same(l.name, l.namelen, key)) {
            v = l.value; n = l.valuelen;
            if (n >= 2 && (v[0] == '"' || v[0] == '\'') && v[n - 1] == v[0]) { v++; n -= 2; }
            break;
        }
    if (n > (size_t)size - 1) n = size - 1;
    memcpy(buf, v, n);
    buf[n] = 0;
    free(f.text);
    return chars(buf, n);
}

/* Replaces text[from, to) of the file with s. */
static void splice(inifile *f, size_t from, size_t to, const char *s)
{
    size_t n = strlen(s);
    char *t = malloc(f->len - (to - from) + n + 1);
    memcpy(t, f->text, from);
    memcpy(t + from, s, n);
    memcpy(t + from + n, f->text + to, f->len - to);
    f->len = f->len - (to - from) + n;
    free(f->text);
    f->text = t;
}

int WritePrivateProfileStringW(const char *app, const char *key, const char *value, const char *file)
{
    inifile f;
    line l;
    if (!app || !key) return 0;
    load(file, &f);
    char *entry = malloc(strlen(app) + strlen(key) + (value ? strlen(value) : 0) + 8);
    long pos = findsection(&f, app);
    if (pos < 0) {
        if (!value) { free(entry); free(f.text); return 1; }
        sprintf(entry, "%s[%s]\r\n", f.len && f.text[f.len - 1] != '\n' ? "\r\n" : "", app);
        splice(&f, f.len, f.len, entry);
        pos = (long)f.len;
    }
    size_t last = (size_t)pos;
    for (size_t p = (size_t)pos; nextline(&f, p, &l) && !l.section; p = l.next) {
        if (l.namelen) last = l.next;
        if (l.value && same(l.name, l.namelen, key)) {
            if (value) {
                sprintf(entry, "%s=%s", key, value);
                splice(&f, l.start, l.end > l.start && f.text[l.end - 1] == '\r' ? l.end - 1 : l.end, entry);
            } else {
                splice(&f, l.start, l.next, "");
            }
            value = NULL;
            last = SIZE_MAX;
            break;
        }
    }
    if (value) {
        sprintf(entry, "%s%s=%s\r\n", last == f.len && last && f.text[last - 1] != '\n' ? "\r\n" : "", key, value);
        splice(&f, last, last, entry);
    }
    if (value || last == SIZE_MAX) save(file, &f);
    free(entry);
    free(f.text);
    return 1;
}

/* user32 SendMessage: no window system stands behind it here, so every message answers 0. */
intptr_t SendMessage(intptr_t hwnd, int msg, intptr_t wparam, intptr_t lparam) { return 0; }

/* uxtheme SetWindowTheme: there are no visual styles here; S_OK. */
int SetWindowTheme(intptr_t hwnd, const char *app, const char *idlist) { return 0; }
