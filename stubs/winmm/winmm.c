/* Stand-in for Windows' winmm.dll, built as a file named winmm.dll beside the exe, where Mono
   loads it. The CD/DVD drive is a device: each MCI command is written to standard error and
   reported as done (0). */
#include <stdio.h>

unsigned int mciSendStringA(const char *command, char *returnString, unsigned int returnLength, void *hwnd)
{
    fprintf(stderr, "mciSendString: %s\n", command);
    return 0;
}
