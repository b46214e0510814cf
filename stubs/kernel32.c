/* Stand-in for kernel32's GetPrivateProfileString and WritePrivateProfileString
 * (ANSI, as ClassINI declares them), for Mono, where kernel32 can't be had:
 * a plain INI reader and writer. The program builds paths with "\", taken here
 * as "/". Sections and keys match without regard to case. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <ctype.h>

typedef struct { char **line; int count; const char *eol; } Ini;

static void unix_path(const char *file, char *path, size_t size) {
    snprintf(path, size, "%s", file);
    for (char *c = path; *c; c++) if (*c == '\\') *c = '/';
}

/* Reads the file into lines; a missing file gives none. */
static void ini_load(const char *file, Ini *ini) {
    char path[4096], *text = NULL;
    size_t size = 0;
    unix_path(file, path, sizeof path);
    ini->line = NULL; ini->count = 0; ini->eol = "\r\n";
    FILE *f = fopen(path, "rb");
    if (!f) return;
    fseek(f, 0, SEEK_END); size = ftell(f); fseek(f, 0, SEEK_SET);
    text = calloc(size + 1, 1);
    size = fread(text, 1, size, f);
    fclose(f);
    char *nl = strchr(text, '\n');
    if (nl && (nl == text || nl[-1] != '\r')) ini->eol = "\n";
    for (char *start = text; start < text + size;) {
        char *end = strchr(start, '\n');
        if (!end) end = text + size;
        size_t len = end - start;
        if (len && start[len - 1] == '\r') len--;
        ini->line = realloc(ini->line, (ini->count + 1) * sizeof(char *));
        ini->line[ini->count++] = strndup(start, len);
        start = end + 1;
    }
    free(text);
}

static int ini_save(const char *file, Ini *ini) {
    char path[4096];
    unix_path(file, path, sizeof path);
    FILE *f = fopen(path, "wb");
    if (!f) return 0;
    for (int i = 0; i < ini->count; i++) fprintf(f, "%s%s", ini->line[i], ini->eol);
    fclose(f);
    return 1;
}

static void ini_free(Ini *ini) {
    for (int i = 0; i < ini->count; i++) free(ini->line[i]);
    free(ini->line);
}

/* Copies the text between first and last, with white space trimmed, into out. */
static void trimmed(const char *first, const char *last, char *out, size_t size) {
    while (first < last && isspace((unsigned char)*first)) first++;
    while (last > first && isspace((unsigned char)last[-1])) last--;
    snprintf(out, size, "%.*s", (int)(last - first), first);
}

/* The section name of a "[name]" line, or 0 for any other line. */
static int section_of(const char *line, char *name, size_t size) {
    while (isspace((unsigned char)*line)) line++;
    const char *close = strchr(line, ']');
    if (*line != '[' || !close) return 0;
    trimmed(line + 1, close, name, size);
    return 1;
}

/* The key of a "key=value" line, or 0 for any other line; value points after "=". */
static int key_of(const char *line, char *key, size_t size, const char **value) {
    const char *equal = strchr(line, '=');
    char name[1024];
    if (!equal || section_of(line, name, sizeof name)) return 0;
    trimmed(line, equal, key, size);
    if (*key == ';' || *key == 0) return 0;
    if (value) *value = equal + 1;
    return 1;
}

/* Lines first..last (exclusive) of the section, its header at first - 1; 0 if absent. */
static int find_section(Ini *ini, const char *section, int *first, int *last) {
    char name[1024];
    for (int i = 0; i < ini->count; i++) {
        if (!section_of(ini->line[i], name, sizeof name) || strcasecmp(name, section)) continue;
        *first = i + 1;
        for (*last = *first; *last < ini->count && !section_of(ini->line[*last], name, sizeof name); (*last)++);
        return 1;
    }
    return 0;
}

static int find_key(Ini *ini, int first, int last, const char *key, const char **value) {
    char name[1024];
    for (int i = first; i < last; i++)
        if (key_of(ini->line[i], name, sizeof name, value) && !strcasecmp(name, key)) return i;
    return -1;
}

/* Appends name and its NUL to a list while the buffer keeps room for the closing NUL. */
static void list_add(char *buffer, int size, int *used, const char *name) {
    int len = strlen(name) + 1;
    if (*used + len > size - 1) len = size - 1 - *used;
    if (len <= 0) return;
    memcpy(buffer + *used, name, len);
    *used += len;
    buffer[*used - 1] = 0;
}

int GetPrivateProfileString(const char *section, const char *key, const char *fallback,
                            char *buffer, int size, const char *file) {
    Ini ini;
    char name[1024], value[32768];
    int first, last, used = 0;
    const char *text = NULL;
    if (size <= 0) return 0;
    ini_load(file, &ini);
    if (!section || !key) {
        /* A Nothing section lists the section names, a Nothing key the keys of the section. */
        if (!section) {
            for (int i = 0; i < ini.count; i++)
                if (section_of(ini.line[i], name, sizeof name)) list_add(buffer, size, &used, name);
        } else if (find_section(&ini, section, &first, &last)) {
            for (int i = first; i < last; i++)
                if (key_of(ini.line[i], name, sizeof name, NULL)) list_add(buffer, size, &used, name);
        }
        buffer[used] = 0;
        ini_free(&ini);
        return used;
    }
    if (find_section(&ini, section, &first, &last) && find_key(&ini, first, last, key, &text) >= 0)
        trimmed(text, text + strlen(text), value, sizeof value);
    else
        trimmed(fallback ? fallback : "", fallback ? fallback + strlen(fallback) : "", value, sizeof value);
    ini_free(&ini);
    /* The value is cut to the buffer, and the count leaves out the terminator. */
    snprintf(buffer, size, "%s", value);
    return strlen(buffer);
}

int WritePrivateProfileString(const char *section, const char *key, const char *value, const char *file) {
    Ini ini;
    char line[33000];
    int first, last, found, at, saved;
    if (!section) return 0;
    ini_load(file, &ini);
    found = find_section(&ini, section, &first, &last);
    if (!key || !value) {
        /* A Nothing key deletes the whole section, a Nothing value the key. */
        int from = -1, to = -1;
        if (found && !key) { from = first - 1; to = last; }
        else if (found && (at = find_key(&ini, first, last, key, NULL)) >= 0) { from = at; to = at + 1; }
        if (from < 0) { ini_free(&ini); return 1; }
        for (int i = from; i < to; i++) free(ini.line[i]);
        memmove(ini.line + from, ini.line + to, (ini.count - to) * sizeof(char *));
        ini.count -= to - from;
    } else {
        snprintf(line, sizeof line, "%s=%s", key, value);
        if (found && (at = find_key(&ini, first, last, key, NULL)) >= 0) {
            free(ini.line[at]);
            ini.line[at] = strdup(line);
        } else {
            ini.line = realloc(ini.line, (ini.count + 2) * sizeof(char *));
            if (!found) {
                /* A new section goes at the end of the file. */
                snprintf(line, sizeof line, "[%s]", section);
                ini.line[ini.count++] = strdup(line);
                first = last = ini.count;
                snprintf(line, sizeof line, "%s=%s", key, value);
            }
            /* A new key follows the section's last line that isn't blank. */
            for (at = last; at > first && ini.line[at - 1][strspn(ini.line[at - 1], " \t")] == 0; at--);
            memmove(ini.line + at + 1, ini.line + at, (ini.count - at) * sizeof(char *));
            ini.line[at] = strdup(line);
            ini.count++;
        }
    }
    saved = ini_save(file, &ini);
    ini_free(&ini);
    return saved;
}
