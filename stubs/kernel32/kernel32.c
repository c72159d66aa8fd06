/* Stand-in for kernel32's GetVolumeInformationA: gives the volume serial of the file system that
   holds the path (statvfs f_fsid); a drive letter such as "C:\" stands for "/". */
#include <string.h>
#include <sys/statvfs.h>

int GetVolumeInformationA(const char *lpRootPathName, char *lpVolumeNameBuffer, int nVolumeNameSize,
                          int *lpVolumeSerialNumber, int *lpMaximumComponentLength,
                          int *lpFileSystemFlags, char *lpFileSystemNameBuffer, int nFileSystemNameSize)
{
    struct statvfs st;
    const char *path = lpRootPathName;

    if (path == NULL || (strlen(path) <= 3 && path[0] != '\0' && path[1] == ':'))
        path = "/";
    if (statvfs(path, &st) != 0)
        return 0;

    if (lpVolumeNameBuffer != NULL && nVolumeNameSize > 0)
        lpVolumeNameBuffer[0] = '\0';
    if (lpVolumeSerialNumber != NULL)
        *lpVolumeSerialNumber = (int)(unsigned int)st.f_fsid;
    if (lpMaximumComponentLength != NULL)
        *lpMaximumComponentLength = (int)st.f_namemax;
    if (lpFileSystemFlags != NULL)
        *lpFileSystemFlags = 0;
    if (lpFileSystemNameBuffer != NULL && nFileSystemNameSize > 0)
        lpFileSystemNameBuffer[0] = '\0';
    return 1;
}
