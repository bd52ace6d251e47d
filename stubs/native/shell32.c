/* Stand-in for shell32.dll, which Mono on Linux lacks: SHGetSpecialFolderPathA answers the common
   application data folder (CSIDL_COMMON_APPDATA) with the folder Mono gives managed code for it
   (Environment.SpecialFolder.CommonApplicationData), so both ways of building a path meet. Other
   folders are not found. */
#include <string.h>
#include <sys/stat.h>

int SHGetSpecialFolderPathA(void *hwnd, char *path, int csidl, int create)
{
    const char *dir = "/usr/share";
    if (csidl != 0x23) return 0; /* CSIDL_COMMON_APPDATA */
    if (create) mkdir(dir, 0755);
    strcpy(path, dir);
    return 1;
}
