/* Stand-in for winmm.dll. There is no sound device here: PlaySound writes one line naming the
   file it plays to standard error, so an alarm can be seen. */
#include <stdio.h>

int PlaySound(const char *file, int module, int flags)
{
    fprintf(stderr, "PlaySound: %s\n", file);
    fflush(stderr);
    return 1;
}
