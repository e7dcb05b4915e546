/* Stand-in for the one Windows Kernel32 function that SelriDex calls, GetVolumeInformationA
 * (demo.vb, Declare ... Lib "Kernel32"). Built as libKernel32.so beside the exe, where Mono looks
 * for "Kernel32". The volume serial is this machine's file-system id (statvfs f_fsid of the root
 * file system, its low 32 bits), whatever drive is asked for; the name buffers come back empty. */
#include <sys/statvfs.h>

int GetVolumeInformationA(const char *root, char *volumeName, int volumeNameSize,
                          unsigned int *serial, unsigned int *maxComponentLength,
                          unsigned int *fileSystemFlags, char *fileSystemName,
                          int fileSystemNameSize)
{
    struct statvfs st;
    (void) root;
    if (statvfs("/", &st) != 0)
        return 0;
    if (serial)
        *serial = (unsigned int) st.f_fsid;
    if (maxComponentLength)
        *maxComponentLength = (unsigned int) st.f_namemax;
    if (fileSystemFlags)
        *fileSystemFlags = 0;
    if (volumeName && volumeNameSize > 0)
        volumeName[0] = '\0';
    if (fileSystemName && fileSystemNameSize > 0)
        fileSystemName[0] = '\0';
    return 1;
}
