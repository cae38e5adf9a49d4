/*
 * Stand-in for Windows' kernel32.dll: only its INI file calls GetPrivateProfileStringA and
 * WritePrivateProfileStringA, which IniCipher declares. Built as libkernel32.so beside App.exe,
 * where Mono looks for "kernel32". It reads and writes real INI files: [section] lines and
 * key=value lines, names compared without regard to case. As on Windows, a Nothing key lists the
 * section's keys (each ended by NUL, the list by a second NUL), a Nothing section lists the
 * sections, and on writing a Nothing value deletes the key and a Nothing key the section.
 * Backslashes in a file path are turned into '/'. Like Windows it creates no missing folders.
 */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

typedef struct { char **v; int n; } Lines;

static char *unix_path(const char *p)
{
    char *s = strdup(p), *c;
    for (c = s; *c; c++) if (*c == '\\') *c = '/';
    return s;
}

static void load(const char *file, Lines *L)
{
    char *path = unix_path(file), buf[8192];
    FILE *f = fopen(path, "r");
    L->v = NULL; L->n = 0;
    free(path);
    if (!f) return;
    while (fgets(buf, sizeof buf, f)) {
        size_t k = strcspn(buf, "\r\n");
        buf[k] = 0;
        L->v = realloc(L->v, (L->n + 1) * sizeof(char *));
        L->v[L->n++] = strdup(buf);
    }
    fclose(f);
}

static void unload(Lines *L)
{
    int i;
    for (i = 0; i < L->n; i++) free(L->v[i]);
    free(L->v);
}

/* Copies the trimmed text of s[0..len) into out (size outsz). */
static void trim_into(const char *s, size_t len, char *out, size_t outsz)
{
    while (len && isspace((unsigned char)*s)) { s++; len--; }
    while (len && isspace((unsigned char)s[len - 1])) len--;
    if (len >= outsz) len = outsz - 1;
    memcpy(out, s, len);
    out[len] = 0;
}

/* A "[name]" line: its name into out, returns 1. */
static int section_of(const char *line, char *out, size_t outsz)
{
    const char *s = line, *e;
    while (isspace((unsigned char)*s)) s++;
    if (*s != '[' || !(e = strchr(s, ']'))) return 0;
    trim_into(s + 1, (size_t)(e - s - 1), out, outsz);
    return 1;
}

/* A "key=value" line: its key into out and a pointer to its value, or NULL. */
static const char *key_of(const char *line, char *out, size_t outsz)
{
    const char *s = line, *eq = strchr(line, '=');
    while (isspace((unsigned char)*s)) s++;
    if (!eq || *s == ';' || *s == '[') return NULL;
    trim_into(line, (size_t)(eq - line), out, outsz);
    return eq + 1;
}

/* Appends name and its NUL to a list buffer; the list keeps room for the final NUL. */
static int list_add(char *ret, int size, int *pos, const char *name)
{
    int len = (int)strlen(name) + 1;
    if (*pos + len > size - 1) {
        /* Too small: as on Windows, cut the list, end it with two NULs and return size - 2. */
        int room = size - 2 - *pos;
        if (room > 0) memcpy(ret + *pos, name, room);
        ret[size - 2] = 0; ret[size - 1] = 0;
        *pos = size - 2;
        return 0;
    }
    memcpy(ret + *pos, name, len);
    *pos += len;
    return 1;
}

int GetPrivateProfileStringA(const char *app, const char *key, const char *def,
                             char *ret, int size, const char *file)
{
    Lines L;
    char name[1024], cur[1024] = "", val[4096];
    int i, pos = 0, insec = 0, found = 0;
    size_t len;
    const char *v;

    if (!ret || size <= 0) return 0;
    load(file ? file : "", &L);
    if (!app || !key) {
        if (size < 2) { ret[0] = 0; unload(&L); return 0; }
        for (i = 0; i < L.n; i++) {
            if (section_of(L.v[i], cur, sizeof cur)) {
                insec = app && strcasecmp(cur, app) == 0;
                if (!app && !list_add(ret, size, &pos, cur)) break;
            } else if (app && insec && key_of(L.v[i], name, sizeof name)) {
                if (!list_add(ret, size, &pos, name)) break;
            }
        }
        ret[pos] = 0;
        if (pos < size - 1) ret[pos + 1] = 0;
        unload(&L);
        return pos;
    }
    for (i = 0; i < L.n && !found; i++) {
        if (section_of(L.v[i], cur, sizeof cur)) { insec = strcasecmp(cur, app) == 0; continue; }
        if (insec && (v = key_of(L.v[i], name, sizeof name)) && strcasecmp(name, key) == 0) {
            trim_into(v, strlen(v), val, sizeof val);
            len = strlen(val);
            /* A value in matching quotes loses them, as on Windows. */
            if (len >= 2 && (val[0] == '"' || val[0] == '\'') && val[len - 1] == val[0]) {
                memmove(val, val + 1, len - 2);
                val[len - 2] = 0;
            }
            found = 1;
        }
    }
    unload(&L);
    if (!found) {
        /* The default loses its trailing blanks. */
        const char *d = def ? def : "";
        len = strlen(d);
        while (len && d[len - 1] == ' ') len--;
        if (len >= sizeof val) len = sizeof val - 1;
        memcpy(val, d, len);
        val[len] = 0;
    }
    len = strlen(val);
    if ((int)len > size - 1) len = (size_t)(size - 1);
    memcpy(ret, val, len);
    ret[len] = 0;
    return (int)len;
}

int WritePrivateProfileStringA(const char *app, const char *key, const char *value, const char *file)
{
    Lines L;
    char name[1024], cur[1024], *path, *line = NULL;
    int i, insec = 0, secline = -1, last = -1, hit = -1;
    FILE *f;

    if (!app || !file) return 0;
    load(file, &L);
    for (i = 0; i < L.n; i++) {
        if (section_of(L.v[i], cur, sizeof cur)) {
            /* Only the first [app] section counts. */
            insec = secline < 0 && strcasecmp(cur, app) == 0;
            if (insec) secline = last = i;
            continue;
        }
        if (insec) {
            if (L.v[i][strspn(L.v[i], " \t")]) last = i;
            if (key && hit < 0 && key_of(L.v[i], name, sizeof name) && strcasecmp(name, key) == 0) hit = i;
        }
    }
    if (key && value) {
        line = malloc(strlen(key) + strlen(value) + 2);
        sprintf(line, "%s=%s", key, value);
    } else if (key ? hit < 0 : secline < 0) {
        unload(&L);                        /* nothing there to delete */
        return 1;
    }
    path = unix_path(file);
    f = fopen(path, "w");
    free(path);
    if (!f) { free(line); unload(&L); return 0; }
    for (i = 0; i < L.n; i++) {
        if (!key && secline >= 0 && i >= secline && i <= last) continue;   /* delete the section */
        if (i == hit) {                                                      /* replace or delete the key */
            if (line) fprintf(f, "%s\n", line);
            continue;
        }
        fprintf(f, "%s\n", L.v[i]);
        if (line && hit < 0 && i == last) fprintf(f, "%s\n", line);       /* new key ends its section */
    }
    if (line && secline < 0) fprintf(f, "[%s]\n%s\n", app, line);           /* new section at the end */
    fclose(f);
    free(line);
    unload(&L);
    return 1;
}
