/* Stand-in for inpout32.dll, the parallel-port driver the program reads the foot pedal through.
 * There is no port here: Inp32 returns the byte written as text (decimal, or hex with 0x) in the
 * file that the environment variable INPOUT32_STATE names, or 0xFF (all lines high: nothing
 * pressed) when the variable, the file or a number in it is missing. Every port reads that byte.
 * Built by inpout32.targets (imported by Optiview.vbproj) as libinpout32.so; Optiview's config
 * maps inpout32.dll to it for Mono. */
#include <stdio.h>
#include <stdlib.h>

short Inp32(short port)
{
    const char *path = getenv("INPOUT32_STATE");
    char text[32];
    char *end;
    long value;
    FILE *f;

    (void)port;
    if (path == NULL || (f = fopen(path, "r")) == NULL)
        return 0xFF;
    if (fgets(text, sizeof text, f) == NULL) {
        fclose(f);
        return 0xFF;
    }
    fclose(f);
    if (text[0] == '0' && (text[1] == 'x' || text[1] == 'X'))
        value = strtol(text, &end, 16);
    else
        value = strtol(text, &end, 10);
    if (end == text)
        return 0xFF;
    return (short)(value & 0xFF);
}
