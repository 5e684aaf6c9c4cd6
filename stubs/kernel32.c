/* Stand-in for kernel32.dll, which is not to be had here: the one call the program makes of it.
 * SetLocaleInfoA records the value of the user's locale setting in ~/.kernel32-locale-<LCType>,
 * where the next call for the same setting overwrites it. */
#include <stdio.h>
#include <stdlib.h>

int SetLocaleInfoA(int Locale, int LCType, const char *lpLCData)
{
    char path[4096];
    const char *home = getenv("HOME");
    FILE *f;

    if (home == NULL || lpLCData == NULL)
        return 0;
    snprintf(path, sizeof path, "%s/.kernel32-locale-%d", home, LCType);
    f = fopen(path, "w");
    if (f == NULL)
        return 0;
    fputs(lpLCData, f);
    return fclose(f) == 0;
}
