/*
 * Stand-in for Windows' USER32.DLL, which can't be had on this host. Module1 declares one
 * function of it, LoadCursorFromFileA, and this library exports only that. There is no Windows
 * cursor to make here, so it hands back no handle (NULL): New Cursor(IntPtr.Zero) then shows the
 * default pointer. Built as a file named USER32.DLL, found by Mono on LD_LIBRARY_PATH.
 */
#include <stddef.h>

void *LoadCursorFromFileA(const char *lpFileName)
{
    (void)lpFileName;
    return NULL;
}
