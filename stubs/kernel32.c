/*
 * Stand-in for the two kernel32 profile functions that modINI (src/Mainwindow.12.vb) declares,
 * for machines without Windows: WritePrivateProfileStringW and GetPrivateProfileStringW,
 * doing real INI work on the named file. Built into libkernel32.so beside HalogenCipher.exe,
 * where Mono resolves the Declare's Lib "kernel32".
 * Mono hands a Declare's ByVal String parameters over as UTF-8 char* buffers, even under
 * Declare Unicode, so every string here is UTF-8 and lengths are counted in bytes.
 * Sections and keys are matched without regard to case; lines end in CR LF when written.
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <ctype.h>

typedef struct { char **line; int count; } Lines;

static void load(const char *file, Lines *ls)
{
    ls->line = NULL; ls->count = 0;
    FILE *f = fopen(file, "rb");
    if (!f) return;
    char buf[4096];
    while (fgets(buf, sizeof buf, f)) {
        buf[strcspn(buf, "\r\n")] = 0;
        ls->line = realloc(ls->line, (ls->count + 1) * sizeof(char *));
        ls->line[ls->count++] = strdup(buf);
    }
    fclose(f);
}

static void release(Lines *ls)
{
    for (int i = 0; i < ls->count; i++) free(ls->line[i]);
    free(ls->line);
}

static const char *skip_space(const char *s) { while (isspace((unsigned char)*s)) s++; return s; }

/* Length of s without the white space at its end. */
static size_t trimmed_length(const char *s, size_t n)
{
    while (n > 0 && isspace((unsigned char)s[n - 1])) n--;
    return n;
}

/* True when the line is the header [section]. */
static int is_section(const char *line, const char *section)
{
    const char *s = skip_space(line);
    if (*s != '[') return 0;
    s = skip_space(s + 1);
    const char *end = strchr(s, ']');
    if (!end) return 0;
    size_t n = trimmed_length(s, end - s);
    return n == strlen(section) && strncasecmp(s, section, n) == 0;
}

/* The value of the line key=value, or NULL when the line holds another key. */
static const char *value_of(const char *line, const char *key)
{
    const char *s = skip_space(line);
    const char *eq = strchr(s, '=');
    if (!eq) return NULL;
    size_t n = trimmed_length(s, eq - s);
    if (n != strlen(key) || strncasecmp(s, key, n) != 0) return NULL;
    return skip_space(eq + 1);
}

/* Index of the section's header, or -1; *end is set to the index past its last line. */
static int find_section(const Lines *ls, const char *section, int *end)
{
    for (int i = 0; i < ls->count; i++) {
        if (!is_section(ls->line[i], section)) continue;
        int j = i + 1;
        while (j < ls->count && *skip_space(ls->line[j]) != '[') j++;
        *end = j;
        return i;
    }
    return -1;
}

int WritePrivateProfileStringW(const char *section, const char *key, const char *value, const char *file)
{
    if (!section || !key || !value || !file || !*file) return 0;
    Lines ls;
    load(file, &ls);
    size_t size = strlen(key) + strlen(value) + 2;
    char *entry = malloc(size);
    snprintf(entry, size, "%s=%s", key, value);

    int end, head = find_section(&ls, section, &end), at = -1;
    for (int i = head + 1; head >= 0 && i < end && at < 0; i++)
        if (value_of(ls.line[i], key)) at = i;
    if (at >= 0) {
        free(ls.line[at]);
        ls.line[at] = entry;
    } else {
        int insert;
        ls.line = realloc(ls.line, (ls.count + 2) * sizeof(char *));
        if (head < 0) {
            size = strlen(section) + 3;
            char *header = malloc(size);
            snprintf(header, size, "[%s]", section);
            ls.line[ls.count++] = header;
            insert = ls.count;
        } else {
            insert = end;
            while (insert > head + 1 && *skip_space(ls.line[insert - 1]) == 0) insert--;
        }
        memmove(&ls.line[insert + 1], &ls.line[insert], (ls.count - insert) * sizeof(char *));
        ls.line[insert] = entry;
        ls.count++;
    }

    FILE *f = fopen(file, "wb");
    if (f)
        for (int i = 0; i < ls.count; i++) fprintf(f, "%s\r\n", ls.line[i]);
    int written = f != NULL && fclose(f) == 0;
    release(&ls);
    return written;
}

int GetPrivateProfileStringW(const char *section, const char *key, const char *deflt,
                             char *returned, int size, const char *file)
{
    if (!returned || size <= 0) return 0;
    const char *found = deflt ? deflt : "";
    Lines ls;
    load(file && *file ? file : "", &ls);
    int end, head = section && key ? find_section(&ls, section, &end) : -1;
    for (int i = head + 1; head >= 0 && i < end; i++) {
        const char *v = value_of(ls.line[i], key);
        if (v) { found = v; break; }
    }
    size_t n = trimmed_length(found, strlen(found));
    if (n > (size_t)size - 1) n = size - 1;
    memcpy(returned, found, n);
    returned[n] = 0;
    release(&ls);
    return (int)n;
}
