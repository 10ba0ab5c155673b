/* Stand-in for kernel32.dll's INI file functions, for Mono on Linux: Form1 declares
 * GetPrivateProfileStringA and WritePrivateProfileStringA, and Mono loads this file as
 * libkernel32.so. Paths come with backslashes; section and key names are compared without
 * case, and spaces around '=' are ignored, as Windows does. */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

static char *unix_path(const char *path)
{
    char *p = strdup(path), *c;
    for (c = p; *c; c++)
        if (*c == '\\')
            *c = '/';
    return p;
}

static char *trim(char *s)
{
    char *end;
    while (isspace((unsigned char)*s))
        s++;
    end = s + strlen(s);
    while (end > s && isspace((unsigned char)end[-1]))
        *--end = '\0';
    return s;
}

/* Reads the whole file into memory, or returns NULL when it cannot be opened. */
static char *read_all(const char *path)
{
    FILE *f = fopen(path, "rb");
    long n;
    char *buf;
    if (!f)
        return NULL;
    fseek(f, 0, SEEK_END);
    n = ftell(f);
    fseek(f, 0, SEEK_SET);
    buf = malloc(n + 1);
    n = (long)fread(buf, 1, n, f);
    buf[n] = '\0';
    fclose(f);
    return buf;
}

/* Tells whether a line is the header of the named section. */
static int is_section(char *line, const char *section)
{
    char *s = trim(line), *end;
    if (*s != '[' || !(end = strchr(s, ']')))
        return 0;
    *end = '\0';
    return strcasecmp(trim(s + 1), section) == 0;
}

/* Tells whether a line sets the named key; on success *value points at its trimmed value. */
static int is_key(char *line, const char *key, char **value)
{
    char *eq = strchr(line, '=');
    if (!eq)
        return 0;
    *eq = '\0';
    if (strcasecmp(trim(line), key) != 0)
        return 0;
    *value = trim(eq + 1);
    return 1;
}

int GetPrivateProfileStringA(const char *section, const char *key, const char *def,
                             char *out, int size, const char *file)
{
    char *path = unix_path(file), *text = read_all(path), *line, *value = NULL;
    const char *found = def ? def : "";
    int in_section = 0, n;
    free(path);
    for (line = text ? strtok(text, "\r\n") : NULL; line; line = strtok(NULL, "\r\n")) {
        if (strchr(trim(line), '[') == trim(line)) {
            in_section = is_section(line, section);
        } else if (in_section && is_key(line, key, &value)) {
            found = value;
            break;
        }
    }
    if (size <= 0) {
        free(text);
        return 0;
    }
    n = (int)strlen(found);
    if (n > size - 1)
        n = size - 1;
    memcpy(out, found, n);
    out[n] = '\0';
    free(text);
    return n;
}

int WritePrivateProfileStringA(const char *section, const char *key, const char *value,
                               const char *file)
{
    char *path = unix_path(file), *text = read_all(path), *line, *copy, *old;
    FILE *f;
    int in_section = 0, section_seen = 0, written = 0;
    f = fopen(path, "wb");
    free(path);
    if (!f) {
        free(text);
        return 0;
    }
    for (line = text ? strtok(text, "\r\n") : NULL; line; line = strtok(NULL, "\r\n")) {
        copy = strdup(line);
        if (strchr(trim(copy), '[') == trim(copy)) {
            if (in_section && !written) {
                fprintf(f, "%s=%s\r\n", key, value);
                written = 1;
            }
            in_section = is_section(copy, section);
            section_seen |= in_section;
        } else if (in_section && !written && is_key(copy, key, &old)) {
            fprintf(f, "%s=%s\r\n", key, value);
            written = 1;
            free(copy);
            continue;
        }
        fprintf(f, "%s\r\n", line);
        free(copy);
    }
    if (!written) {
        if (!section_seen)
            fprintf(f, "[%s]\r\n", section);
        fprintf(f, "%s=%s\r\n", key, value);
    }
    fclose(f);
    free(text);
    return 1;
}
