/* Stand-in for Windows' mpr.dll, which NetworkConnection calls and Mono cannot load here.
 * Built into libmpr.so beside SOPApps.exe. A folder on this machine stands for the share:
 * connecting succeeds when the remote name, its backslashes read as slashes, is a folder.
 * The credentials are taken and not checked: no sign-in service is rebuilt. */
#include <stdlib.h>
#include <string.h>
#include <sys/stat.h>

#define ERROR_BAD_NET_NAME 67

/* NETRESOURCE as NetworkConnection marshals it */
typedef struct {
    int dwScope, dwType, dwDisplayType, dwUsage;
    const char *lpLocalName, *lpRemoteName, *lpComment, *lpProvider;
} NetResource;

int WNetAddConnection2(NetResource *res, const char *password, const char *username, int flags)
{
    struct stat st;
    char *path;
    int found;
    if (res == NULL || res->lpRemoteName == NULL)
        return ERROR_BAD_NET_NAME;
    path = strdup(res->lpRemoteName);
    for (char *c = path; *c; c++)
        if (*c == '\\')
            *c = '/';
    found = stat(path, &st) == 0 && S_ISDIR(st.st_mode);
    free(path);
    return found ? 0 : ERROR_BAD_NET_NAME;
}

int WNetCancelConnection2(const char *name, int flags, int force)
{
    return 0;
}
