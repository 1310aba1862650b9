/*
 * Stand-in for PlaySound of the Windows DLL winmm.dll: there is no sound card here. Built to
 * libwinmm.so. Each sound it is asked to play is reported as a line "PlaySound <name>" in the
 * log file named by PLAYSOUND_LOG, or on standard output when that is not set.
 */
#include <stdio.h>
#include <stdlib.h>

int PlaySound(const char *name, int module, int flags)
{
    const char *logName = getenv("PLAYSOUND_LOG");
    FILE *log = logName ? fopen(logName, "a") : NULL;
    (void)module;
    (void)flags;
    fprintf(log ? log : stdout, "PlaySound %s\n", name ? name : "");
    if (log)
        fclose(log);
    else
        fflush(stdout);
    return 1;
}
