/* Stand-in for winmm.dll, the Windows sound device: PlaySoundA reports the sound file it was given
   and whether that file exists, and plays nothing. Built to libwinmm.so. */
#include <stdio.h>
#include <string.h>
#include <unistd.h>

int PlaySoundA(const char *name, int module, int flags)
{
    char path[4096];
    char *c;

    snprintf(path, sizeof path, "%s", name ? name : "");
    for (c = path; (c = strchr(c, '\\')) != NULL; c++)
        *c = '/';
    int found = access(path, F_OK) == 0;
    printf("PlaySound: %s (%s)\n", path, found ? "found" : "missing");
    fflush(stdout);
    return found;
}
