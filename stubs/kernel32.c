/*
 * Stand-in for kernel32's GetPrivateProfileStringA and WritePrivateProfileStringA, the two
 * Windows profile-string calls that BSini declares. Built with gcc as libkernel32.so, which Mono
 * loads for "kernel32". It does the real work on INI files with the Windows rules that BSini
 * rests on: [section] and key names compared case-insensitively, blanks round names and values
 * trimmed, and paths in Windows form (backslashes) read with slashes.
 */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

/* The file's lines, each kept with its own line ending so that a rewrite leaves it as it was. */
typedef struct {
    char **lines;
    size_t count;
} profile;

static char *unix_path(const char *path)
{
    char *p = strdup(path), *c;
    for (c = p; *c; c++)
        if (*c == '\\')
            *c = '/';
    return p;
}

static int load(const char *path, profile *pr)
{
    char *name = unix_path(path), *line = NULL;
    size_t cap = 0;
    FILE *f = fopen(name, "r");
    free(name);
    pr->lines = NULL;
    pr->count = 0;
    if (!f)
        return 0;
    while (getline(&line, &cap, f) != -1) {
        pr->lines = realloc(pr->lines, (pr->count + 1) * sizeof(char *));
        pr->lines[pr->count++] = strdup(line);
    }
    free(line);
    fclose(f);
    return 1;
}

static void unload(profile *pr)
{
    size_t i;
    for (i = 0; i < pr->count; i++)
        free(pr->lines[i]);
    free(pr->lines);
}

/* Trims blanks and the line ending off [*start, *end). */
static void trim(const char **start, const char **end)
{
    while (*start < *end && isspace((unsigned char)**start))
        (*start)++;
    while (*end > *start && isspace((unsigned char)(*end)[-1]))
        (*end)--;
}

static int same(const char *start, const char *end, const char *name)
{
    size_t n = strlen(name);
    const char *ns = name, *ne = name + n;
    trim(&ns, &ne);
    return (size_t)(end - start) == (size_t)(ne - ns) && strncasecmp(start, ns, ne - ns) == 0;
}

/* Returns 1 and the trimmed section name when the line is a [section] header. */
static int header(const char *line, const char **start, const char **end)
{
    const char *s = line, *e = line + strlen(line);
    trim(&s, &e);
    if (s == e || *s != '[')
        return 0;
    *start = s + 1;
    *end = memchr(s, ']', e - s);
    if (!*end)
        *end = e;
    trim(start, end);
    return 1;
}

/* Index of the section's header line, or -1. */
static long find_section(const profile *pr, const char *section)
{
    const char *s, *e;
    size_t i;
    for (i = 0; i < pr->count; i++)
        if (header(pr->lines[i], &s, &e) && same(s, e, section))
            return (long)i;
    return -1;
}

/* Index of the key's line in the section that starts at line 'from', or -1; *last is the last
 * line of the section that is not blank. */
static long find_key(const profile *pr, long from, const char *key, size_t *last, const char **value)
{
    const char *s, *e;
    size_t i;
    *last = (size_t)from;
    for (i = (size_t)from + 1; i < pr->count && !header(pr->lines[i], &s, &e); i++) {
        const char *line = pr->lines[i], *eq = strchr(line, '=');
        s = line;
        e = line + strlen(line);
        trim(&s, &e);
        if (s != e)
            *last = i;
        if (!eq)
            continue;
        s = line;
        e = eq;
        trim(&s, &e);
        if (same(s, e, key)) {
            *value = eq + 1;
            return (long)i;
        }
    }
    return -1;
}

unsigned int GetPrivateProfileStringA(const char *section, const char *key, const char *def,
                                      char *buffer, unsigned int size, const char *file)
{
    profile pr;
    const char *start = def ? def : "", *end = start + strlen(start), *value;
    size_t last, n;
    long at;
    if (load(file, &pr) && (at = find_section(&pr, section)) >= 0
        && find_key(&pr, at, key, &last, &value) >= 0) {
        start = value;
        end = value + strlen(value);
    }
    trim(&start, &end);
    n = (size_t)(end - start);
    if (size == 0)
        n = 0;
    else {
        if (n > size - 1)
            n = size - 1;
        memcpy(buffer, start, n);
        buffer[n] = '\0';
    }
    unload(&pr);
    return (unsigned int)n;
}

int WritePrivateProfileStringA(const char *section, const char *key, const char *value, const char *file)
{
    profile pr;
    const char *old;
    char *name, *entry;
    size_t last, i;
    long at, line;
    FILE *f;
    load(file, &pr);
    entry = malloc(strlen(key) + strlen(value) + 4);
    sprintf(entry, "%s=%s\r\n", key, value);
    at = find_section(&pr, section);
    if (at < 0) {
        char *head = malloc(strlen(section) + 5);
        sprintf(head, "[%s]\r\n", section);
        pr.lines = realloc(pr.lines, (pr.count + 2) * sizeof(char *));
        pr.lines[pr.count++] = head;
        pr.lines[pr.count++] = entry;
    } else if ((line = find_key(&pr, at, key, &last, &old)) >= 0) {
        free(pr.lines[line]);
        pr.lines[line] = entry;
    } else {
        pr.lines = realloc(pr.lines, (pr.count + 1) * sizeof(char *));
        memmove(pr.lines + last + 2, pr.lines + last + 1, (pr.count - last - 1) * sizeof(char *));
        pr.lines[last + 1] = entry;
        pr.count++;
    }
    /* A last line without an ending gets one before anything follows it. */
    for (i = 0; i + 1 < pr.count; i++) {
        size_t n = strlen(pr.lines[i]);
        if (n == 0 || pr.lines[i][n - 1] != '\n') {
            pr.lines[i] = realloc(pr.lines[i], n + 3);
            strcpy(pr.lines[i] + n, "\r\n");
        }
    }
    name = unix_path(file);
    f = fopen(name, "w");
    free(name);
    if (f) {
        for (i = 0; i < pr.count; i++)
            fputs(pr.lines[i], f);
        if (fclose(f) != 0)
            f = NULL;
    }
    unload(&pr);
    return f != NULL;
}
