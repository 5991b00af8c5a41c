/* Stand-in for the Windows shell's handling of Process.Start on an http address, loaded into
 * Mono with LD_PRELOAD. Mono first tries to run the address as a program, joined to the working
 * directory or to each PATH entry; for such a path, access() and stat() report an executable
 * regular file, and execve() runs `xdg-open <address>` instead. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <string.h>
#include <sys/stat.h>
#include <unistd.h>

static const char *address(const char *path)
{
    const char *a = path ? strstr(path, "http://") : NULL;
    const char *b = path ? strstr(path, "https://") : NULL;
    if (!a || (b && b < a))
        a = b;
    return a;
}

int access(const char *path, int mode)
{
    static int (*next)(const char *, int);
    if (address(path))
        return 0;
    if (!next)
        next = dlsym(RTLD_NEXT, "access");
    return next(path, mode);
}

int stat(const char *path, struct stat *st)
{
    static int (*next)(const char *, struct stat *);
    if (address(path)) {
        memset(st, 0, sizeof *st);
        st->st_mode = S_IFREG | 0755;
        return 0;
    }
    if (!next)
        next = dlsym(RTLD_NEXT, "stat");
    return next(path, st);
}

int execve(const char *path, char *const argv[], char *const envp[])
{
    static int (*next)(const char *, char *const[], char *const[]);
    const char *url = address(path);
    if (url) {
        char *const open[] = { "xdg-open", (char *)url, NULL };
        return execvpe("xdg-open", open, envp);
    }
    if (!next)
        next = dlsym(RTLD_NEXT, "execve");
    return next(path, argv, envp);
}
