/* Stand-in for the desktop's handler of mailto: addresses. Mono 6.8 finds xdg-open but never runs it when
   Process.Start is given an address, so this library, preloaded by the start and test commands, makes an address
   look like a program: whatever Mono looks up or runs under a "mailto:" name is the mail client stand-in xdg-open
   beside this library, and it is run with the address. Every other path is left alone. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <libgen.h>
#include <stdarg.h>
#include <stdlib.h>
#include <string.h>
#include <sys/stat.h>

typedef int (*access_f)(const char *, int);
typedef int (*stat_f)(const char *, struct stat *);
typedef int (*open_f)(const char *, int, ...);
typedef int (*execve_f)(const char *, char *const[], char *const[]);

/* The mail client stand-in, for a path that names a mailto: address, else NULL */
static const char *client(const char *path)
{
    static char xdg_open[4096];
    Dl_info self;
    if (!path || !strstr(path, "/mailto:")) return NULL;
    if (!xdg_open[0] && dladdr((void *)client, &self)) {
        strncpy(xdg_open, self.dli_fname, sizeof xdg_open - 20);
        strcat(dirname(xdg_open), "/xdg-open");
    }
    return xdg_open;
}

int access(const char *path, int mode)
{
    access_f real = (access_f)dlsym(RTLD_NEXT, "access");
    return real(client(path) ? client(path) : path, mode);
}

int stat(const char *path, struct stat *st)
{
    stat_f real = (stat_f)dlsym(RTLD_NEXT, "stat");
    return real(client(path) ? client(path) : path, st);
}

int open(const char *path, int flags, ...)
{
    va_list ap;
    va_start(ap, flags);
    int mode = va_arg(ap, int);
    va_end(ap);
    open_f real = (open_f)dlsym(RTLD_NEXT, "open");
    return real(client(path) ? client(path) : path, flags, mode);
}

int execve(const char *path, char *const argv[], char *const envp[])
{
    execve_f real = (execve_f)dlsym(RTLD_NEXT, "execve");
    if (!client(path)) return real(path, argv, envp);
    char *const args[] = {(char *)client(path), strstr(path, "/mailto:") + 1, NULL};
    return real(client(path), args, envp);
}
