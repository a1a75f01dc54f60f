/* Stand-in for the command interpreter of Windows (cmd.exe), which runs the .bat files that a
 * program starts: CE's Generate writes bundle32.bat and starts it with Process.Start. Mono starts
 * only files with an execute bit and a format that Linux runs, and a written .bat has neither.
 * Preloaded into Mono (LD_PRELOAD=libcmd.so), this library lets a .bat file pass Mono's execute
 * check and runs it with /bin/sh as cmd.exe would: lines may end in CR LF, commands are found in
 * the current folder first, and ">nul" is the null device.
 * It also stands in for the part of the Windows shell that opens a web address (Donate in the
 * selection window): Mono 6.8 finds xdg-open but never hands it the address. An http(s) address
 * passes Mono's file check here and is started as "xdg-open <address>", the desktop's opener
 * (Debian's xdg-utils), which opens the page in the browser. Every other file is started as before. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <string.h>
#include <strings.h>
#include <sys/stat.h>
#include <unistd.h>

static int is_bat(const char *path)
{
    size_t n = path ? strlen(path) : 0;
    return n > 4 && strcasecmp(path + n - 4, ".bat") == 0;
}

/* The web address in path, which Mono may have put behind the current folder, or NULL. */
static const char *address(const char *path)
{
    const char *a = path ? strstr(path, "http://") : NULL;
    return a ? a : path ? strstr(path, "https://") : NULL;
}

int access(const char *path, int mode)
{
    int (*real)(const char *, int) = (int (*)(const char *, int))dlsym(RTLD_NEXT, "access");
    if ((mode & X_OK) && is_bat(path))
        mode = (mode & ~X_OK) | R_OK;
    if (address(path))
        return 0;
    return real(path, mode);
}

/* Mono starts only a regular file: an address stands as one that may be run. */
int stat(const char *path, struct stat *buf)
{
    int (*real)(const char *, struct stat *) = (int (*)(const char *, struct stat *))dlsym(RTLD_NEXT, "stat");
    if (!address(path))
        return real(path, buf);
    memset(buf, 0, sizeof *buf);
    buf->st_mode = S_IFREG | 0755;
    return 0;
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
    if (address(path)) {
        char *const open[] = {"sh", "-c", "exec xdg-open \"$0\"", (char *)address(path), NULL};
        return real("/bin/sh", open, envp);
    }
    return real(path, argv, envp);
}
