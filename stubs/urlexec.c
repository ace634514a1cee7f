/* Stand-in for the desktop shell's hand-off of a URL to the default browser, which Mono 6.8's
 * Process.Start fails to make: preloaded (LD_PRELOAD), it lets a path that holds "://" pass
 * access and stat as an executable file, and turns its execve into running xdg-open with the
 * URL. Every other path goes to the real call. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <string.h>
#include <sys/stat.h>
#include <unistd.h>

extern char **environ;

/* The URL within a path such as "/current/dir/https://host/x", or NULL when it holds none. */
static const char *url_in(const char *path)
{
    const char *sep = path ? strstr(path, "://") : NULL;
    if (!sep)
        return NULL;
    while (sep > path && sep[-1] != '/')
        sep--;
    return sep;
}

int access(const char *path, int mode)
{
    static int (*real)(const char *, int);
    if (url_in(path))
        return 0;
    if (!real)
        real = dlsym(RTLD_NEXT, "access");
    return real(path, mode);
}

int stat(const char *path, struct stat *buf)
{
    static int (*real)(const char *, struct stat *);
    if (url_in(path)) {
        memset(buf, 0, sizeof *buf);
        buf->st_mode = S_IFREG | 0755;
        return 0;
    }
    if (!real)
        real = dlsym(RTLD_NEXT, "stat");
    return real(path, buf);
}

int execve(const char *path, char *const argv[], char *const envp[])
{
    static int (*real)(const char *, char *const[], char *const[]);
    const char *url = url_in(path);
    if (url) {
        char *const open_argv[] = { "xdg-open", (char *) url, NULL };
        environ = (char **) envp;
        return execvp("xdg-open", open_argv);
    }
    if (!real)
        real = dlsym(RTLD_NEXT, "execve");
    return real(path, argv, envp);
}
