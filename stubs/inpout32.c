/* Stand-in for the parallel-port driver inpout32.dll and the port behind it: each Inp32 call
   gives the next status byte of the signal file named by LPT_SIGNAL (one decimal byte a line),
   starting over after the last line; with no such file, 0. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

static FILE *signal_file;
static char signal_name[4096];

short Inp32(short port)
{
    const char *name = getenv("LPT_SIGNAL");
    char line[64];

    if (name == NULL)
        return 0;
    if (strcmp(name, signal_name) != 0 || signal_file == NULL) {
        if (signal_file != NULL)
            fclose(signal_file);
        strncpy(signal_name, name, sizeof signal_name - 1);
        signal_file = fopen(name, "r");
        if (signal_file == NULL)
            return 0;
    }
    if (fgets(line, sizeof line, signal_file) == NULL) {
        rewind(signal_file);
        if (fgets(line, sizeof line, signal_file) == NULL)
            return 0;
    }
    return (short)atoi(line);
}
