/* Stand-in for imagehlp.dll of Windows: MakeSureDirectoryPathExists, which Settings calls as
 * MakePath. Creates every folder of the path up to its last separator (backslash, or slash
 * here); what follows the last one is taken as a file name. Returns nonzero on success. */
#include <errno.h>
#include <stdlib.h>
#include <string.h>
#include <sys/stat.h>

int MakeSureDirectoryPathExists(const char *path)
{
    char *copy = strdup(path);
    int ok = 1;
    for (char *p = copy; *p; p++)
        if (*p == '\\')
            *p = '/';
    for (char *p = copy + 1; *p; p++) {
        if (*p != '/')
            continue;
        *p = 0;
        if (mkdir(copy, 0777) != 0 && errno != EEXIST)
            ok = 0;
        *p = '/';
    }
    free(copy);
    return ok;
}
