/* STAND-IN for the Windows kernel32 calls Battery Reader declares: reading and writing INI files
 * (GetPrivateProfileStringA, WritePrivateProfileStringA), Beep and GetTickCount. Built as
 * libkernel32.so beside the program, where Mono finds it for "kernel32" and "kernel32.dll".
 * A backslash in an INI path is taken as a slash; section and key names match in any case. */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <time.h>

static char *unix_path(const char *path)
{
    char *copy = strdup(path), *c;
    for (c = copy; *c; c++)
        if (*c == '\\')
            *c = '/';
    return copy;
}

static char *trim(char *s)
{
    char *end = s + strlen(s);
    while (isspace((unsigned char)*s))
        s++;
    while (end > s && isspace((unsigned char)end[-1]))
        *--end = '\0';
    return s;
}

/* The file's lines, and their count; NULL when it cannot be read. */
static char **read_lines(const char *file, int *count)
{
    FILE *f = fopen(file, "rb");
    char **lines = NULL, buffer[4096];
    *count = 0;
    if (!f)
        return NULL;
    while (fgets(buffer, sizeof buffer, f)) {
        buffer[strcspn(buffer, "\r\n")] = '\0';
        lines = realloc(lines, (*count + 1) * sizeof *lines);
        lines[(*count)++] = strdup(buffer);
    }
    fclose(f);
    return lines;
}

/* 1 if the line opens the named section. */
static int is_section(const char *line, const char *name)
{
    char copy[4096], *t, *close;
    snprintf(copy, sizeof copy, "%s", line);
    t = trim(copy);
    if (*t != '[' || !(close = strchr(t, ']')))
        return 0;
    *close = '\0';
    return name == NULL || strcasecmp(trim(t + 1), name) == 0;
}

/* The value of key when the line sets it, else NULL. */
static char *key_value(char *line, const char *key, char *store, size_t size)
{
    char *equals = strchr(line, '=');
    if (!equals || is_section(line, NULL))
        return NULL;
    snprintf(store, size, "%.*s", (int)(equals - line), line);
    if (strcasecmp(trim(store), key) != 0)
        return NULL;
    snprintf(store, size, "%s", equals + 1);
    return trim(store);
}

int GetPrivateProfileStringA(const char *app, const char *key, const char *def, char *ret, int size, const char *file)
{
    int count = 0, i, in_section = 0;
    char *path = unix_path(file), **lines = read_lines(path, &count), store[4096];
    const char *found = def ? def : "";
    for (i = 0; i < count; i++) {
        char *value;
        if (is_section(lines[i], NULL))
            in_section = is_section(lines[i], app);
        else if (in_section && (value = key_value(lines[i], key, store, sizeof store))) {
            found = value;
            break;
        }
    }
    snprintf(ret, size, "%s", found);
    for (i = 0; i < count; i++)
        free(lines[i]);
    free(lines);
    free(path);
    return (int)strlen(ret);
}

int WritePrivateProfileStringA(const char *app, const char *key, const char *value, const char *file)
{
    int count = 0, i, section = -1, last = -1, written = 0;
    char *path = unix_path(file), **lines = read_lines(path, &count), store[4096];
    FILE *f;
    for (i = 0; i < count; i++) {
        if (is_section(lines[i], NULL)) {
            if (section >= 0)
                break;
            if (is_section(lines[i], app))
                section = last = i;
        } else if (section >= 0) {
            if (*trim(strcpy(store, lines[i])))
                last = i;
            if (key_value(lines[i], key, store, sizeof store)) {
                last = i;
                free(lines[i]);
                lines[i] = NULL;
                break;
            }
        }
    }
    if (!(f = fopen(path, "wb"))) {
        free(path);
        return 0;
    }
    for (i = 0; i < count; i++) {
        if (lines[i])
            fprintf(f, "%s\r\n", lines[i]);
        if (i == last) {
            fprintf(f, "%s=%s\r\n", key, value);
            written = 1;
        }
        free(lines[i]);
    }
    if (!written)
        fprintf(f, "[%s]\r\n%s=%s\r\n", app, key, value);
    fclose(f);
    free(lines);
    free(path);
    return 1;
}

/* No sound device here: the beep succeeds silently. */
int Beep(int frequency, int duration)
{
    (void)frequency;
    (void)duration;
    return 1;
}

unsigned int GetTickCount(void)
{
    struct timespec now;
    clock_gettime(CLOCK_MONOTONIC, &now);
    return (unsigned int)(now.tv_sec * 1000u + now.tv_nsec / 1000000u);
}
