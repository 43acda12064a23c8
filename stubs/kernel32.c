/* Stand-in for the two INI functions of Windows' kernel32 that ModuleIni declares
   (GetPrivateProfileStringA, WritePrivateProfileStringA), built as libkernel32.so beside the
   program, where Mono finds Lib "kernel32". Windows' rules: sections and keys match without
   regard to case, values are trimmed, a missing key or section gives the default, and a write
   creates the file, the section and the key. '\' in a path is read as '/'. */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

static char *slurp(const char *name, long *size)
{
    FILE *f = fopen(name, "rb");
    char *text;
    *size = 0;
    if (!f) return calloc(1, 1);
    fseek(f, 0, SEEK_END);
    *size = ftell(f);
    rewind(f);
    text = malloc(*size + 1);
    *size = (long)fread(text, 1, *size, f);
    text[*size] = 0;
    fclose(f);
    return text;
}

static char *unix_path(const char *name)
{
    char *path = strdup(name ? name : ""), *c;
    for (c = path; *c; c++) if (*c == '\\') *c = '/';
    return path;
}

/* Trims [*start, *end) of white space. */
static void trim(const char **start, const char **end)
{
    while (*start < *end && isspace((unsigned char)**start)) (*start)++;
    while (*end > *start && isspace((unsigned char)(*end)[-1])) (*end)--;
}

static int same(const char *a, const char *b, size_t blen)
{
    return strlen(a) == blen && strncasecmp(a, b, blen) == 0;
}

/* Finds the section and key in text. On return *line_at is where the key's line starts (or
   NULL), *value and *value_end its trimmed value, and *section_end where the section ends (or NULL
   when there is no such section). */
static void find(const char *text, const char *section, const char *key, const char **line_at,
                 const char **value, const char **value_end, const char **section_end)
{
    const char *line = text, *next, *end, *start, *eq;
    int inside = 0;
    *line_at = *section_end = NULL;
    for (; *line; line = next) {
        next = strchr(line, '\n');
        next = next ? next + 1 : line + strlen(line);
        start = line;
        end = next;
        trim(&start, &end);
        if (start < end && *start == '[') {
            const char *close = memchr(start, ']', end - start);
            if (inside) return;
            if (close) {
                const char *s = start + 1, *e = close;
                trim(&s, &e);
                inside = same(section, s, e - s);
            }
            if (inside) *section_end = next;
            continue;
        }
        if (!inside) continue;
        *section_end = next;
        eq = memchr(start, '=', end - start);
        if (!eq) continue;
        {
            const char *k = start, *ke = eq;
            trim(&k, &ke);
            if (same(key, k, ke - k)) {
                *line_at = line;
                *value = eq + 1;
                *value_end = end;
                trim(value, value_end);
                *section_end = next;
                return;
            }
        }
    }
}

static int get_profile(const char *section, const char *key, const char *fallback,
                             char *buffer, int size, const char *file)
{
    long length;
    char *path = unix_path(file), *text = slurp(path, &length);
    const char *line_at, *value, *value_end, *section_end;
    size_t n;
    if (size <= 0) { free(path); free(text); return 0; }
    find(text, section ? section : "", key ? key : "", &line_at, &value, &value_end, &section_end);
    if (!line_at) {
        value = fallback ? fallback : "";
        value_end = value + strlen(value);
        while (value_end > value && isspace((unsigned char)value_end[-1])) value_end--;
    }
    n = value_end - value;
    if (n > (size_t)size - 1) n = size - 1;
    memcpy(buffer, value, n);
    buffer[n] = 0;
    free(path);
    free(text);
    return (int)n;
}

static int write_profile(const char *section, const char *key, const char *value,
                               const char *file)
{
    long length;
    char *path = unix_path(file), *text = slurp(path, &length);
    const char *line_at, *old, *old_end, *section_end;
    FILE *f;
    if (!section || !*path) { free(path); free(text); return 0; }
    find(text, section, key ? key : "", &line_at, &old, &old_end, &section_end);
    f = fopen(path, "wb");
    if (!f) { free(path); free(text); return 0; }
    if (line_at) {
        const char *after = strchr(line_at, '\n');
        fwrite(text, 1, line_at - text, f);
        if (value) fprintf(f, "%s=%s\n", key, value);
        if (after) fputs(after + 1, f);
    } else if (section_end) {
        fwrite(text, 1, section_end - text, f);
        if (section_end > text && section_end[-1] != '\n') fputs("\n", f);
        if (key && value) fprintf(f, "%s=%s\n", key, value);
        fputs(section_end, f);
    } else {
        fputs(text, f);
        if (length > 0 && text[length - 1] != '\n') fputs("\n", f);
        fprintf(f, "[%s]\n", section);
        if (key && value) fprintf(f, "%s=%s\n", key, value);
    }
    fclose(f);
    free(path);
    free(text);
    return 1;
}


/* Mono passes a VB Declare's String in UTF-8 and, after the call, reads each one back as many
   bytes as the string had characters, which cuts a Chinese character in two and throws. The
   strings that are only read here are therefore given back as that many plain characters (the
   callers pass copies, and do not look at them again), and the buffer is padded with spaces, so
   that what Mono reads back is whole. */
static void give_back(char *s)
{
    size_t chars = 0;
    const unsigned char *c;
    if (!s) return;
    for (c = (const unsigned char *)s; *c; c++) if ((*c & 0xC0) != 0x80) chars++;
    memset(s, '?', chars);
    s[chars] = 0;
}

int GetPrivateProfileStringA(char *section, char *key, char *fallback, char *buffer, int size,
                             char *file)
{
    int n = get_profile(section, key, fallback, buffer, size, file);
    if (size > n + 1) memset(buffer + n + 1, ' ', size - n - 1);
    give_back(section);
    give_back(key);
    give_back(fallback);
    give_back(file);
    return n;
}

int WritePrivateProfileStringA(char *section, char *key, char *value, char *file)
{
    int done = write_profile(section, key, value, file);
    give_back(section);
    give_back(key);
    give_back(value);
    give_back(file);
    return done;
}
