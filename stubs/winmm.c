/*
 * Stand-in for the Windows sound library winmm.dll, which SoundClass calls through
 * "Declare Auto Function PlaySound Lib "winmm.dll"". Mono loads libwinmm.so from the
 * program's folder for it. No sound device is driven: PlaySound plays nothing, writes
 * the name of the file it was asked to play to standard error, and returns whether
 * that file can be read.
 */
#include <stdio.h>
#include <unistd.h>

int PlaySound(const char *name, int hmod, int flags)
{
    fprintf(stderr, "PlaySound: %s\n", name ? name : "");
    return name != NULL && access(name, R_OK) == 0;
}
