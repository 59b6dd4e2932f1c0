/* Stands in for Windows' sound API (winmm.dll), which this machine lacks: built as libwinmm.so,
   Mono loads it in place of winmm.dll. It plays nothing; it reports each call on standard error
   and tells whether the sound file can be read. */
#include <stdio.h>
#include <stdint.h>

int32_t sndPlaySoundA(const char *name, int32_t flags)
{
    FILE *file = name ? fopen(name, "rb") : NULL;
    fprintf(stderr, "sndPlaySound: %s, flags %d, %s\n", name ? name : "(null)", flags,
            file ? "found" : "not found");
    if (file)
        fclose(file);
    return file != NULL;
}
