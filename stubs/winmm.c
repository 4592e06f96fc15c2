/* Stand-in for winmm.dll's sndPlaySoundA where there is no Windows (built as libwinmm.so beside the
 * program). It is no sound device and plays nothing: it prints which file it was asked to play and
 * whether that file is there, and returns true when it is, false when not, as sndPlaySound does. */
#include <stdio.h>
#include <unistd.h>

int sndPlaySoundA(const char *lpszSound, unsigned int fuSound)
{
    int found = lpszSound != NULL && access(lpszSound, R_OK) == 0;
    printf("sndPlaySound: %s (%s)\n", lpszSound ? lpszSound : "(none)", found ? "found" : "not found");
    fflush(stdout);
    return found;
}
