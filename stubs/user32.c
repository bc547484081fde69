/* Stand-in for the Windows desktop's user32 library, built as libuser32.so for Mono.
   Holds only SystemParametersInfoA with the wallpaper action (20) that frmDesktopBackground uses:
   the path given becomes the current wallpaper: it is written to ~/.wallpaper when flag 1
   (keep it in the user's profile) is set. Every other action fails with 0. */
#include <stdio.h>
#include <stdlib.h>

int SystemParametersInfoA(int action, int param, const char *value, int flags)
{
    char file[4096];
    FILE *f;

    (void)param;
    if (action != 20)
        return 0;
    if (flags & 1) {
        snprintf(file, sizeof file, "%s/.wallpaper", getenv("HOME") ? getenv("HOME") : ".");
        f = fopen(file, "w");
        if (f == NULL)
            return 0;
        fputs(value, f);
        fclose(f);
    }
    return 1;
}
