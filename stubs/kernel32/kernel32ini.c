/* Stand-in for KERNEL32.DLL: GetPrivateProfileStringA / WritePrivateProfileStringA (Windows INI files) for Mono on Linux. */

#include <ctype.h>
#include <dirent.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <sys/stat.h>

typedef struct {
    char **v;
    int n, cap;
} lines_t;

static void lines_add(lines_t *l, char *s)
{
    if (l->n == l->cap) {
        l->cap = l->cap ? l->cap * 2 : 32;
        l->v = realloc(l->v, sizeof(char *) * l->cap);
    }
    l->v[l->n++] = s;
}

static void lines_insert(lines_t *l, int at, char *s)
{
    lines_add(l, s);
    memmove(l->v + at + 1, l->v + at, sizeof(char *) * (l->n - 1 - at));
    l->v[at] = s;
}

static void lines_remove(lines_t *l, int at, int count)
{
    int i;
    for (i = at; i < at + count; i++)
        free(l->v[i]);
    memmove(l->v + at, l->v + at + count, sizeof(char *) * (l->n - at - count));
    l->n -= count;
}

static void lines_free(lines_t *l)
{
    int i;
    for (i = 0; i < l->n; i++)
        free(l->v[i]);
    free(l->v);
    l->v = NULL;
    l->n = l->cap = 0;
}

/* Windows path -> Linux path: drive letter dropped, backslashes to slashes, and each part
 * that does not exist as spelt looked up without regard to case (as MONO_IOMAP=all does). */
static char *map_path(const char *winpath)
{
    char *p, *out, *part, *next;
    size_t len;
    struct stat st;

    if (winpath == NULL)
        return NULL;
    if (isalpha((unsigned char)winpath[0]) && winpath[1] == ':')
        winpath += 2;
    p = strdup(winpath);
    for (part = p; *part; part++)
        if (*part == '\\')
            *part = '/';
    if (stat(p, &st) == 0)
        return p;

    len = strlen(p);
    out = calloc(len + 3, 1);
    if (p[0] == '/')
        strcpy(out, "/");
    part = p;
    while (part != NULL) {
        size_t olen;
        while (*part == '/')
            part++;
        if (*part == '\0')
            break;
        next = strchr(part, '/');
        if (next != NULL)
            *next++ = '\0';
        olen = strlen(out);
        if (olen > 0 && out[olen - 1] != '/')
            strcat(out, "/");
        olen = strlen(out);
        strcat(out, part);
        if (stat(out[0] ? out : ".", &st) != 0) {
            DIR *d;
            struct dirent *e;
            out[olen] = '\0';
            d = opendir(olen ? out : ".");
            if (d != NULL) {
                while ((e = readdir(d)) != NULL) {
                    if (strcasecmp(e->d_name, part) == 0) {
                        part = e->d_name;
                        break;
                    }
                }
                strcat(out, part);
                closedir(d);
            } else {
                strcat(out, part);
            }
        }
        part = next;
    }
    free(p);
    return out;
}

/* Reads the file into lines (without their line ends); tells whether the file used CRLF. */
static int read_lines(const char *path, lines_t *l, int *crlf)
{
    FILE *f = fopen(path, "rb");
    char *buf, *s, *e;
    long size;

    *crlf = 1;
    if (f == NULL)
        return 0;
    fseek(f, 0, SEEK_END);
    size = ftell(f);
    fseek(f, 0, SEEK_SET);
    buf = malloc(size + 1);
    size = (long)fread(buf, 1, size, f);
    buf[size] = '\0';
    fclose(f);

    s = buf;
    if ((unsigned char)s[0] == 0xEF && (unsigned char)s[1] == 0xBB && (unsigned char)s[2] == 0xBF)
        s += 3;
    e = strchr(s, '\n');
    if (e != NULL)
        *crlf = (e > s && e[-1] == '\r');
    while (*s) {
        size_t n;
        e = strchr(s, '\n');
        n = e ? (size_t)(e - s) : strlen(s);
        if (n > 0 && s[n - 1] == '\r')
            n--;
        lines_add(l, strndup(s, n));
        if (e == NULL)
            break;
        s = e + 1;
    }
    free(buf);
    return 1;
}

static int write_lines(const char *path, lines_t *l, int crlf)
{
    FILE *f = fopen(path, "wb");
    int i;

    if (f == NULL)
        return 0;
    for (i = 0; i < l->n; i++) {
        fputs(l->v[i], f);
        fputs(crlf ? "\r\n" : "\n", f);
    }
    return fclose(f) == 0;
}

/* Pointer past leading blanks, and the length without trailing blanks. */
static const char *trim(const char *s, size_t n, size_t *outn)
{
    while (n > 0 && isspace((unsigned char)*s)) {
        s++;
        n--;
    }
    while (n > 0 && isspace((unsigned char)s[n - 1]))
        n--;
    *outn = n;
    return s;
}

/* The section name of a line "[name]" (returns 0 for other lines). */
static int section_of(const char *line, const char **name, size_t *n)
{
    size_t len;
    const char *s = trim(line, strlen(line), &len);
    const char *close;

    if (len == 0 || s[0] != '[')
        return 0;
    close = memchr(s, ']', len);
    if (close == NULL)
        return 0;
    *name = trim(s + 1, (size_t)(close - s - 1), n);
    return 1;
}

/* The key of a line "key=value" (returns 0 for comments and lines without '='). */
static int key_of(const char *line, const char **key, size_t *n)
{
    size_t len;
    const char *s = trim(line, strlen(line), &len);
    const char *eq;

    if (len == 0 || s[0] == ';' || s[0] == '[')
        return 0;
    eq = memchr(s, '=', len);
    if (eq == NULL)
        return 0;
    *key = trim(s, (size_t)(eq - s), n);
    return 1;
}

static int same(const char *a, size_t an, const char *b)
{
    return an == strlen(b) && strncasecmp(a, b, an) == 0;
}

/* Index of the line "[section]" or -1; *end gets the index after its last line. */
static int find_section(lines_t *l, const char *section, int *end)
{
    int i, j;
    const char *name;
    size_t n;

    for (i = 0; i < l->n; i++) {
        if (section_of(l->v[i], &name, &n) && same(name, n, section)) {
            for (j = i + 1; j < l->n && !section_of(l->v[j], &name, &n); j++)
                ;
            *end = j;
            return i;
        }
    }
    return -1;
}

static int find_key(lines_t *l, int from, int to, const char *keyname)
{
    int i;
    const char *key;
    size_t n;

    for (i = from; i < to; i++)
        if (key_of(l->v[i], &key, &n) && same(key, n, keyname))
            return i;
    return -1;
}

/* Copies a list of names, each ended by a NUL, the list by a second NUL. */
static unsigned int copy_list(char *buf, unsigned int size, const char **names, size_t *lens, int count)
{
    unsigned int pos = 0;
    int i;

    if (size < 2) {
        if (size == 1)
            buf[0] = '\0';
        return 0;
    }
    for (i = 0; i < count; i++) {
        size_t n = lens[i];
        if (pos + n + 2 > size) {
            n = size - 2 - pos;
            memcpy(buf + pos, names[i], n);
            buf[size - 2] = '\0';
            buf[size - 1] = '\0';
            return size - 2;
        }
        memcpy(buf + pos, names[i], n);
        pos += (unsigned int)n;
        buf[pos++] = '\0';
    }
    buf[pos] = '\0';
    if (pos == 0)
        buf[1] = '\0';
    return pos;
}

/* Mono passes a Declare's ByVal String as a UTF-8 copy and, after the call, reads back as many
 * bytes as the string had characters. Where a string holds non-ASCII text that cut would fall
 * inside a character and Mono throws; so the part of an argument's buffer Mono reads back is
 * left ending on a whole character (the rest blank). Only the callee's copies change. */
static void fit_for_readback(const char *cs)
{
    char *s = (char *)cs;
    size_t bytes, chars = 0, k;

    if (s == NULL)
        return;
    for (k = 0; s[k]; k++) {
        unsigned char c = (unsigned char)s[k];
        if ((c & 0xC0) != 0x80)
            chars += (c >= 0xF0) ? 2 : 1;
    }
    bytes = k;
    if (chars >= bytes)
        return;
    k = chars;
    while (k > 0 && ((unsigned char)s[k] & 0xC0) == 0x80)
        k--;
    memset(s + k, ' ', chars - k);
}

static unsigned int copy_value(char *buf, unsigned int size, const char *s, size_t n)
{
    if (size == 0)
        return 0;
    if (n > size - 1) {
        n = size - 1;
        /* Not cut inside a UTF-8 character. */
        while (n > 0 && ((unsigned char)s[n] & 0xC0) == 0x80)
            n--;
    }
    memcpy(buf, s, n);
    buf[n] = '\0';
    return (unsigned int)n;
}

unsigned int GetPrivateProfileStringA(const char *lpAppName, const char *lpKeyName, const char *lpDefault,
                                      char *lpReturnedString, unsigned int nSize, const char *lpFileName)
{
    lines_t l = {0};
    char *path = map_path(lpFileName);
    unsigned int ret;
    int crlf, start, end, i, count = 0;
    const char **names;
    size_t *lens, n;

    if (lpReturnedString == NULL) {
        fit_for_readback(lpAppName);
        fit_for_readback(lpKeyName);
        fit_for_readback(lpDefault);
        fit_for_readback(lpFileName);
        return 0;
    }
    if (path != NULL)
        read_lines(path, &l, &crlf);
    free(path);
    names = calloc(l.n + 1, sizeof(char *));
    lens = calloc(l.n + 1, sizeof(size_t));

    if (lpAppName == NULL) {
        for (i = 0; i < l.n; i++)
            if (section_of(l.v[i], &names[count], &lens[count]))
                count++;
        ret = copy_list(lpReturnedString, nSize, names, lens, count);
    } else if ((start = find_section(&l, lpAppName, &end)) >= 0 && lpKeyName == NULL) {
        for (i = start + 1; i < end; i++)
            if (key_of(l.v[i], &names[count], &lens[count]))
                count++;
        ret = copy_list(lpReturnedString, nSize, names, lens, count);
    } else if (start >= 0 && (i = find_key(&l, start + 1, end, lpKeyName)) >= 0) {
        const char *v = trim(strchr(l.v[i], '=') + 1, strlen(strchr(l.v[i], '=') + 1), &n);
        /* A value in matching quotes is given without them. */
        if (n >= 2 && (v[0] == '"' || v[0] == '\'') && v[n - 1] == v[0]) {
            v++;
            n -= 2;
        }
        ret = copy_value(lpReturnedString, nSize, v, n);
    } else if (lpKeyName == NULL) {
        ret = copy_list(lpReturnedString, nSize, names, lens, 0);
    } else {
        /* Not found: the default, without its trailing blanks. */
        const char *d = lpDefault ? lpDefault : "";
        n = strlen(d);
        while (n > 0 && d[n - 1] == ' ')
            n--;
        ret = copy_value(lpReturnedString, nSize, d, n);
    }
    free(names);
    free(lens);
    lines_free(&l);
    fit_for_readback(lpAppName);
    fit_for_readback(lpKeyName);
    fit_for_readback(lpDefault);
    fit_for_readback(lpFileName);
    return ret;
}

int WritePrivateProfileStringA(const char *lpAppName, const char *lpKeyName, const char *lpString,
                               const char *lpFileName)
{
    lines_t l = {0};
    char *path, *line;
    int crlf, start, end, i, ok;
    size_t len;

    if (lpAppName == NULL || lpFileName == NULL) {
        fit_for_readback(lpKeyName);
        fit_for_readback(lpString);
        return 0;
    }
    path = map_path(lpFileName);
    read_lines(path, &l, &crlf);
    start = find_section(&l, lpAppName, &end);

    if (lpKeyName == NULL) {
        /* Removes the whole section. */
        if (start >= 0)
            lines_remove(&l, start, end - start);
    } else if (lpString == NULL) {
        /* Removes the key. */
        if (start >= 0 && (i = find_key(&l, start + 1, end, lpKeyName)) >= 0)
            lines_remove(&l, i, 1);
    } else {
        len = strlen(lpKeyName) + strlen(lpString) + 2;
        line = malloc(len);
        snprintf(line, len, "%s=%s", lpKeyName, lpString);
        if (start < 0) {
            len = strlen(lpAppName) + 3;
            if (l.n > 0 && trim(l.v[l.n - 1], strlen(l.v[l.n - 1]), &len) && len > 0)
                lines_add(&l, strdup(""));
            len = strlen(lpAppName) + 3;
            lines_add(&l, malloc(len));
            snprintf(l.v[l.n - 1], len, "[%s]", lpAppName);
            lines_add(&l, line);
        } else if ((i = find_key(&l, start + 1, end, lpKeyName)) >= 0) {
            /* The key keeps the spelling it has in the file. */
            const char *key;
            size_t kn;
            char *repl;
            key_of(l.v[i], &key, &kn);
            len = kn + strlen(lpString) + 2;
            repl = malloc(len);
            snprintf(repl, len, "%.*s=%s", (int)kn, key, lpString);
            free(l.v[i]);
            l.v[i] = repl;
            free(line);
        } else {
            /* A new key goes after the section's last non-blank line. */
            i = end;
            while (i > start + 1 && trim(l.v[i - 1], strlen(l.v[i - 1]), &len) && len == 0)
                i--;
            lines_insert(&l, i, line);
        }
    }
    ok = write_lines(path, &l, crlf);
    free(path);
    lines_free(&l);
    fit_for_readback(lpAppName);
    fit_for_readback(lpKeyName);
    fit_for_readback(lpString);
    fit_for_readback(lpFileName);
    return ok;
}
