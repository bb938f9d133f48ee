/* Stand-in for the Windows library winmm.dll, for 006_ixsaTia's SoundClass under Mono on Linux
 * (built as libwinmm.so into that program's output folder). The sound device is not rebuilt:
 * PlaySound(name, hmod, flags) plays nothing and returns 1 when the named file opens, else 0. */
#include <stdio.h>

int PlaySound(const char *name, int hmod, int flags)
{
    FILE *sound = name ? fopen(name, "rb") : NULL;

    (void)hmod;
    (void)flags;
    if (sound == NULL)
        return 0;
    fclose(sound);
    return 1;
}
