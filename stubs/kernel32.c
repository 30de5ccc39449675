/* Stand-in for kernel32's GetPrivateProfileStringA and WritePrivateProfileStringA on Linux.
 * 自定义网址 declares both from "kernel32"; Mono loads this file, built as libkernel32.so beside
 * Renmedor.exe, in its place. It reads and writes one key of an INI file, as the dialog's GetINI
 * and WriteINI use them, and nothing more. Strings arrive as UTF-8 bytes and are kept as they are. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <sys/stat.h>

/* The file name comes as Application.StartupPath & "\renmedor.ini": "\" separates folders. */
static char *unix_path(const char *file)
{
    char *path = strdup(file), *c;
    for (c = path; *c; c++)
        if (*c == '\\')
            *c = '/';
    return path;
}

/* The whole file, NUL-terminated, or NULL when it is missing or not a regular file. */
static char *read_file(const char *path)
{
    struct stat st;
    FILE *f;
    char *text;
    if (stat(path, &st) != 0 || !S_ISREG(st.st_mode) || !(f = fopen(path, "rb")))
        return NULL;
    text = malloc(st.st_size + 1);
    text[fread(text, 1, st.st_size, f)] = '\0';
    fclose(f);
    return text;
}

static int is_blank(char c) { return c == ' ' || c == '\t' || c == '\r'; }

/* Trims [*from, *to) of blanks. */
static void trim(const char **from, const char **to)
{
    while (*from < *to && is_blank(**from)) (*from)++;
    while (*to > *from && is_blank((*to)[-1])) (*to)--;
}

static int same_name(const char *from, const char *to, const char *name)
{
    size_t n = strlen(name);
    return (size_t)(to - from) == n && strncasecmp(from, name, n) == 0;
}

/* Looks for key in [section], comparing names without regard to case. *section_end is set past the
 * last non-blank line of the section (NULL when there is no such section); *value and *value_end
 * are set to the key's value, trimmed, when the key is there. Returns whether it is. */
static int find_key(const char *text, const char *section, const char *key,
                    const char **section_end, const char **value, const char **value_end)
{
    const char *line = text, *end, *from, *to, *eq;
    int inside = 0;
    *section_end = NULL;
    for (; *line; line = *end ? end + 1 : end) {
        end = strchr(line, '\n');
        if (!end)
            end = line + strlen(line);
        from = line;
        to = end;
        trim(&from, &to);
        if (from < to && *from == '[') {
            if (*section_end)
                return 0;
            to = memchr(from, ']', to - from);
            from++;
            if (to) {
                trim(&from, &to);
                inside = same_name(from, to, section);
            }
            if (inside)
                *section_end = *end ? end + 1 : end;
        } else if (inside && from < to) {
            *section_end = *end ? end + 1 : end;
            eq = memchr(from, '=', to - from);
            if (eq) {
                const char *name_end = eq;
                trim(&from, &name_end);
                if (same_name(from, name_end, key)) {
                    *value = eq + 1;
                    *value_end = to;
                    trim(value, value_end);
                    return 1;
                }
            }
        }
    }
    return 0;
}

int GetPrivateProfileStringA(const char *section, const char *key, const char *fallback,
                             char *buffer, int size, const char *file)
{
    char *path = unix_path(file), *text = read_file(path);
    const char *section_end, *value = fallback, *value_end = fallback + strlen(fallback);
    int n;
    if (text)
        find_key(text, section, key, &section_end, &value, &value_end);
    n = (int)(value_end - value);
    if (n > size - 1) {
        n = size - 1;
        while (n > 0 && (value[n] & 0xC0) == 0x80)   /* cut between UTF-8 characters */
            n--;
    }
    memcpy(buffer, value, n);
    buffer[n] = '\0';
    free(text);
    free(path);
    return n;
}

int WritePrivateProfileStringA(const char *section, const char *key, const char *value,
                               const char *file)
{
    char *path = unix_path(file), *text = read_file(path);
    const char *section_end, *old, *old_end, *head, *tail;
    FILE *f;
    int found, ok;
    if (!text)
        text = strdup("");
    found = find_key(text, section, key, &section_end, &old, &old_end);
    if (found) {
        head = old;                  /* the value is replaced in place */
        tail = old_end;
    } else {
        head = tail = section_end ? section_end : text + strlen(text);
    }
    f = fopen(path, "wb");
    ok = f != NULL;
    if (f) {
        fwrite(text, 1, head - text, f);
        if (found) {
            fputs(value, f);
        } else {
            if (head > text && head[-1] != '\n')
                fputc('\n', f);
            if (!section_end)
                fprintf(f, "[%s]\n", section);
            fprintf(f, "%s=%s\n", key, value);
        }
        fputs(tail, f);
        ok = fclose(f) == 0;
    }
    free(text);
    free(path);
    return ok;
}
