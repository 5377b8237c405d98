/* Stand-in for the two kernel32 INI functions that DALRITRO's IniFile declares
 * (GetPrivateProfileStringA, WritePrivateProfileStringA), over INI text files, for Mono off
 * Windows. Built by DALRITRO.vbproj with gcc into libkernel32.so beside DALRITRO.dll.
 * Sections and keys match without regard to case; backslashes in the file name become '/'. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <ctype.h>

static char *trim(char *s)
{
    char *e;
    while (isspace((unsigned char)*s)) s++;
    e = s + strlen(s);
    while (e > s && isspace((unsigned char)e[-1])) *--e = 0;
    return s;
}

static FILE *open_ini(const char *name, const char *mode)
{
    char path[4096], *p;
    snprintf(path, sizeof path, "%s", name);
    for (p = path; *p; p++) if (*p == '\\') *p = '/';
    return fopen(path, mode);
}

/* Reads the whole file into lines; returns the count (0 when the file is missing). */
static int read_lines(const char *file, char ***lines)
{
    char buf[4096];
    int n = 0;
    FILE *f = open_ini(file, "r");
    *lines = NULL;
    if (!f) return 0;
    while (fgets(buf, sizeof buf, f)) {
        buf[strcspn(buf, "\r\n")] = 0;
        *lines = realloc(*lines, (n + 1) * sizeof(char *));
        (*lines)[n++] = strdup(buf);
    }
    fclose(f);
    return n;
}

/* Returns 1 when line is "[section]" (any case). */
static int is_section(const char *line, const char *section)
{
    char tmp[4096], *t, *end;
    snprintf(tmp, sizeof tmp, "%s", line);
    t = trim(tmp);
    if (*t != '[' || !(end = strchr(t, ']'))) return 0;
    *end = 0;
    return section == NULL || strcasecmp(trim(t + 1), section) == 0;
}

/* Returns the value part when line is "key=value" (any case), else NULL. */
static char *key_value(char *line, const char *key, char *tmp, size_t size)
{
    char *eq;
    snprintf(tmp, size, "%s", line);
    if (!(eq = strchr(tmp, '='))) return NULL;
    *eq = 0;
    return strcasecmp(trim(tmp), key) == 0 ? trim(eq + 1) : NULL;
}

int GetPrivateProfileStringA(const char *app, const char *key, const char *def,
                             char *ret, int size, const char *file)
{
    char **lines, tmp[4096];
    const char *found = NULL;
    int n = read_lines(file, &lines), i, in = 0, len;
    for (i = 0; i < n && !found; i++) {
        if (is_section(lines[i], NULL)) in = is_section(lines[i], app);
        else if (in) found = key_value(lines[i], key, tmp, sizeof tmp);
    }
    if (!found) found = def ? def : "";
    len = (int)strlen(found);
    if (size <= 0) len = 0;
    else if (len > size - 1) len = size - 1;
    if (size > 0) { memcpy(ret, found, len); ret[len] = 0; }
    for (i = 0; i < n; i++) free(lines[i]);
    free(lines);
    return len;
}

int WritePrivateProfileStringA(const char *app, const char *key, const char *value,
                               const char *file)
{
    char **lines, tmp[4096];
    int n = read_lines(file, &lines), i, in = 0, sect = -1, last = -1, done = 0;
    FILE *f;
    for (i = 0; i < n; i++) {
        if (is_section(lines[i], NULL)) {
            in = is_section(lines[i], app);
            if (in && sect < 0) sect = last = i;
        } else if (in) {
            if (key_value(lines[i], key, tmp, sizeof tmp)) {
                free(lines[i]);
                lines[i] = malloc(strlen(key) + strlen(value) + 2);
                sprintf(lines[i], "%s=%s", key, value);
                done = 1;
                break;
            }
            if (*trim(strcpy(tmp, lines[i]))) last = i;
        }
    }
    if (!(f = open_ini(file, "w"))) return 0;
    for (i = 0; i < n; i++) {
        fprintf(f, "%s\n", lines[i]);
        if (!done && i == last) { fprintf(f, "%s=%s\n", key, value); done = 1; }
        free(lines[i]);
    }
    if (!done) fprintf(f, "[%s]\n%s=%s\n", app, key, value);
    free(lines);
    return fclose(f) == 0;
}
