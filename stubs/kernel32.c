/* Stand-in for the one function of Windows' kernel32.dll that the program calls,
 * GetPrivateProfileString, which reads a value from an INI file. The README's commands build it
 * as libkernel32.so beside the program's exe, where Mono finds it. */
#include <ctype.h>
#include <stdio.h>
#include <string.h>
#include <strings.h>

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

static int copy(const char *value, char *result, int size)
{
    int n = (int)strlen(value);
    if (size <= 0)
        return 0;
    if (n > size - 1)
        n = size - 1;
    memcpy(result, value, n);
    result[n] = '\0';
    return n;
}

int GetPrivateProfileString(const char *section, const char *key, const char *def,
                            char *result, int size, const char *filename)
{
    char line[4096];
    int in_section = 0;
    FILE *f = fopen(filename, "r");
    if (f == NULL)
        return copy(def ? def : "", result, size);
    while (fgets(line, sizeof line, f)) {
        char *s = trim(line), *eq;
        if (*s == '[') {
            char *close = strchr(s, ']');
            if (close)
                *close = '\0';
            in_section = strcasecmp(trim(s + 1), section) == 0;
        } else if (in_section && (eq = strchr(s, '=')) != NULL) {
            *eq = '\0';
            if (strcasecmp(trim(s), key) == 0) {
                fclose(f);
                return copy(trim(eq + 1), result, size);
            }
        }
    }
    fclose(f);
    return copy(def ? def : "", result, size);
}
