/* Stand-in for the command interpreter of Windows (cmd.exe), which runs the .bat files that a
 * program starts: CE's Generate writes bundle32.bat and starts it with Process.Start. Mono starts
 * only files with an execute bit and a format that Linux runs, and a written .bat has neither.
 * Preloaded into Mono (LD_PRELOAD=libcmd.so), this library lets a .bat file pass Mono's execute
 * check and runs it with /bin/sh as cmd.exe would: lines may end in CR LF, commands are found in
 * the current folder first, and ">nul" is the null device. Every other file is started as before. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <string.h>
#include <strings.h>
#include <unistd.h>

static int is_bat(const char *path)
{
    size_t n = path ? strlen(path) : 0;
    return n > 4 && strcasecmp(path + n - 4, ".bat") == 0;
}

int access(const char *path, int mode)
{
    int (*real)(const char *, int) = (int (*)(const char *, int))dlsym(RTLD_NEXT, "access");
    if ((mode & X_OK) && is_bat(path))
        mode = (mode & ~X_OK) | R_OK;
    return real(path, mode);
}

int execve(const char *path, char *const argv[], char *const envp[])
{
    int (*real)(const char *, char *const[], char *const[]) =
        (int (*)(const char *, char *const[], char *const[]))dlsym(RTLD_NEXT, "execve");
    if (is_bat(path)) {
        char *const sh[] = {"sh", "-c", "sed 's/\\r$//; s/>[Nn][Uu][Ll]/>\\/dev\\/null/' \"$0\" | PATH=.:$PATH sh",
                            (char *)path, NULL};
        return real("/bin/sh", sh, envp);
    }
    return real(path, argv, envp);
}
