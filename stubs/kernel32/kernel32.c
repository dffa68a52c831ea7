/* Stand-in for the Windows-only kernel32.dll calls that PCInformation makes (see README.md).
 * GetVolumeInformationA: the serial of the real root file system for "C:\", failure for any
 * other drive. CreateFileA: no raw drive is found here (INVALID_HANDLE_VALUE). */
#include <string.h>
#include <sys/statvfs.h>

int GetVolumeInformationA(const char *root, char *volumeName, short volumeNameSize, int *serial,
                          int *maxComponentLength, int *flags, char *fileSystemName, int fileSystemNameSize)
{
    struct statvfs fs;
    if (root == NULL || (strcmp(root, "C:\\") != 0 && strcmp(root, "c:\\") != 0))
        return 0;
    if (statvfs("/", &fs) != 0)
        return 0;
    if (serial) *serial = (int)(unsigned int)fs.f_fsid;
    if (maxComponentLength) *maxComponentLength = (int)fs.f_namemax;
    if (flags) *flags = 0;
    if (volumeName && volumeNameSize > 0) volumeName[0] = 0;
    if (fileSystemName && fileSystemNameSize > 0) fileSystemName[0] = 0;
    return 1;
}

int CreateFileA(const char *fileName, int access, int share, int security, int disposition, int attributes, int templateFile)
{
    return -1;
}
