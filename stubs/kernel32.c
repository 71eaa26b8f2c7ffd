/* Stand-in for GetSystemDirectoryA of kernel32, the Windows system DLL, which is not to be had
   here: the Windows system folder is the folder named by the environment variable
   PRIRIRO_SYSTEM_DIR. */
#include <stdio.h>
#include <stdlib.h>

int GetSystemDirectoryA(char *buffer, int size)
{
    const char *dir = getenv("PRIRIRO_SYSTEM_DIR");
    return snprintf(buffer, size, "%s", dir ? dir : "");
}
