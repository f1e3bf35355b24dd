/* Stand-in for coredll.dll, the sound API of the Windows CE device that the program was made for.
 * Built as libcoredll.so beside the program's exe, where Mono finds it for "coredll.dll".
 * sndPlaySound looks the name up as a wave file in the current folder (as given, else with ".wav"),
 * prints a line naming it and its length, and waits for that length instead of playing it. */
#include <stdio.h>
#include <string.h>
#include <unistd.h>

int sndPlaySound(const char *name, unsigned int flags)
{
    char path[4096];
    unsigned char chunk[8], fmt[16];
    unsigned long size, byteRate = 0;
    FILE *f = fopen(name, "rb");
    (void)flags;
    snprintf(path, sizeof path, "%s", name);
    if (f == NULL) {
        snprintf(path, sizeof path, "%s.wav", name);
        f = fopen(path, "rb");
    }
    if (f == NULL) {
        printf("cannot play %s: no such wave file\n", name);
        fflush(stdout);
        return 0;
    }
    if (fread(chunk, 1, 8, f) == 8 && memcmp(chunk, "RIFF", 4) == 0
        && fread(chunk, 1, 4, f) == 4 && memcmp(chunk, "WAVE", 4) == 0) {
        while (fread(chunk, 1, 8, f) == 8) {
            size = chunk[4] | chunk[5] << 8 | chunk[6] << 16 | (unsigned long)chunk[7] << 24;
            if (memcmp(chunk, "fmt ", 4) == 0 && size >= 16 && fread(fmt, 1, 16, f) == 16) {
                byteRate = fmt[8] | fmt[9] << 8 | fmt[10] << 16 | (unsigned long)fmt[11] << 24;
                size -= 16;
            } else if (memcmp(chunk, "data", 4) == 0 && byteRate != 0) {
                fclose(f);
                printf("playing %s: %.2f s\n", path, (double)size / byteRate);
                fflush(stdout);
                usleep(size * 1000000ULL / byteRate);
                return 1;
            }
            fseek(f, (long)(size + (size & 1)), SEEK_CUR);
        }
    }
    printf("cannot play %s: not a wave file\n", path);
    fflush(stdout);
    fclose(f);
    return 0;
}
