/* Stand-in for winmm.dll's sndPlaySoundA that Form2 calls by P/Invoke (Test, Stop and the alarm), loaded by Mono
   as libwinmm.so beside the exe. There is no sound device here: a RIFF/WAVE file "plays" by being reported on
   standard error ("sndPlaySound: playing FILE") and the call answers TRUE; anything else answers FALSE. A call
   with no file name stops the sound ("sndPlaySound: stopped") and answers TRUE. The flags (asynchronous, loop)
   change nothing here. */
#include <stdio.h>
#include <string.h>

int sndPlaySoundA(const char *name, unsigned int flags)
{
    char head[12];
    int wave;
    FILE *f;
    if (name == NULL || *name == '\0') {
        fprintf(stderr, "sndPlaySound: stopped\n");
        return 1;
    }
    f = fopen(name, "rb");
    if (f == NULL)
        return 0;
    wave = fread(head, 1, sizeof head, f) == sizeof head && memcmp(head, "RIFF", 4) == 0 && memcmp(head + 8, "WAVE", 4) == 0;
    fclose(f);
    if (wave)
        fprintf(stderr, "sndPlaySound: playing %s\n", name);
    return wave;
}
