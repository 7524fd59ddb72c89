/*
 * Stand-in for the Windows sound device (winmm.dll), which Linux lacks.
 * It plays nothing: PlaySound only opens the named file, tells on standard
 * error whether it was found, and returns 1 when it was, else 0.
 * The build compiles it into each output folder as libwinmm.dll.so.
 */
#include <stdio.h>

int PlaySound(const char *name, int hmod, int flags)
{
    FILE *file = name ? fopen(name, "rb") : NULL;

    (void)hmod;
    (void)flags;
    fprintf(stderr, "winmm stand-in: PlaySound %s: %s\n", name ? name : "(none)", file ? "found" : "not found");
    if (!file)
        return 0;
    fclose(file);
    return 1;
}
