/*
 * Stand-in for Windows path semantics under Mono on Linux (what MONO_IOMAP once did; the Mono
 * from Debian no longer applies it to every file call). Loaded with LD_PRELOAD into mono, it
 * rewrites the paths that the program hands to the C library: a drive "C:\" (also after the
 * current directory that Path.GetFullPath puts in front) becomes $WINPATHS_ROOT/c/ (default
 * /var/lib/winpaths/c/), backslashes become slashes, and a file or folder name that differs only
 * in case (SanpaiWEB.Exe / SanpaiWEB.exe) is found as Windows would find it. Paths without a
 * backslash or drive are only looked up without regard to case when they are not found.
 * A "microsoft-edge:<url>" that Process.Start hands to the shell (Mono 6.8 finds xdg-open for it
 * but never runs it) is run as the browser stand-in $WINPATHS_EDGE (default
 * /usr/local/bin/microsoft-edge, see ../Browser) with that URL, as the Windows shell would.
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <dirent.h>
#include <errno.h>
#include <fcntl.h>
#include <limits.h>
#include <stdarg.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <ctype.h>
#include <sys/stat.h>
#include <sys/statfs.h>
#include <sys/statvfs.h>
#include <sys/time.h>
#include <unistd.h>
#include <utime.h>

#define REAL(name) static __typeof__(name) *real_##name; if (!real_##name) real_##name = dlsym(RTLD_NEXT, #name)

static int exists_(const char *p) {
    static int (*real_lstat_)(const char *, struct stat *);
    struct stat st;
    if (!real_lstat_) real_lstat_ = dlsym(RTLD_NEXT, "lstat");
    return real_lstat_(p, &st) == 0;
}

/* Each missing component is looked up without regard to case in its folder. */
static void fixcase_(char *buf) {
    static DIR *(*real_opendir_)(const char *);
    char *slash = buf;
    if (!real_opendir_) real_opendir_ = dlsym(RTLD_NEXT, "opendir");
    while (slash) {
        char *next = strchr(slash + 1, '/');
        if (next) *next = 0;
        if (slash != buf && !exists_(buf)) {
            char *base = strrchr(buf, '/');
            *base = 0;
            DIR *d = real_opendir_(*buf ? buf : "/");
            *base = '/';
            if (d) {
                struct dirent *e;
                while ((e = readdir(d)) != NULL) {
                    if (strcasecmp(e->d_name, base + 1) == 0) { memcpy(base + 1, e->d_name, strlen(e->d_name)); break; }
                }
                closedir(d);
            }
        }
        if (next) *next = '/';
        slash = next;
    }
}

static const char *edge_(void) {
    const char *e = getenv("WINPATHS_EDGE");
    return e && *e ? e : "/usr/local/bin/microsoft-edge";
}

static const char *map_(const char *p, char *buf) {
    const char *drive = NULL, *q;
    if (p == NULL) return p;
    if (strstr(p, "microsoft-edge:")) return edge_();
    for (q = p; *q; q++) {
        if ((q == p || q[-1] == '/') && isalpha((unsigned char)q[0]) && q[1] == ':' && (q[2] == '\\' || q[2] == '/' || q[2] == 0)) { drive = q; break; }
    }
    if (drive == NULL && strchr(p, '\\') == NULL) {
        if (*p != '/' || exists_(p) || strlen(p) >= PATH_MAX) return p;
        snprintf(buf, PATH_MAX, "%s", p);
        fixcase_(buf);
        return buf;
    }
    if (drive) {
        const char *root = getenv("WINPATHS_ROOT");
        snprintf(buf, PATH_MAX, "%s/%c%s", root && *root ? root : "/var/lib/winpaths", tolower((unsigned char)drive[0]), drive + 2);
    } else {
        snprintf(buf, PATH_MAX, "%s", p);
    }
    for (char *c = buf; *c; c++) if (*c == '\\') *c = '/';
    fixcase_(buf);
    return buf;
}

int open(const char *p, int flags, ...) {
    char b[PATH_MAX]; mode_t m = 0; REAL(open);
    if (flags & O_CREAT) { va_list a; va_start(a, flags); m = va_arg(a, int); va_end(a); }
    return real_open(map_(p, b), flags, m);
}
int open64(const char *p, int flags, ...) {
    char b[PATH_MAX]; mode_t m = 0; REAL(open64);
    if (flags & O_CREAT) { va_list a; va_start(a, flags); m = va_arg(a, int); va_end(a); }
    return real_open64(map_(p, b), flags, m);
}
FILE *fopen(const char *p, const char *mode) { char b[PATH_MAX]; REAL(fopen); return real_fopen(map_(p, b), mode); }
int stat(const char *p, struct stat *s) { char b[PATH_MAX]; REAL(stat); return real_stat(map_(p, b), s); }
int lstat(const char *p, struct stat *s) { char b[PATH_MAX]; REAL(lstat); return real_lstat(map_(p, b), s); }
int access(const char *p, int m) { char b[PATH_MAX]; REAL(access); return real_access(map_(p, b), m); }
int mkdir(const char *p, mode_t m) { char b[PATH_MAX]; REAL(mkdir); return real_mkdir(map_(p, b), m); }
int rmdir(const char *p) { char b[PATH_MAX]; REAL(rmdir); return real_rmdir(map_(p, b)); }
int unlink(const char *p) { char b[PATH_MAX]; REAL(unlink); return real_unlink(map_(p, b)); }
int rename(const char *a, const char *n) { char b1[PATH_MAX], b2[PATH_MAX]; REAL(rename); return real_rename(map_(a, b1), map_(n, b2)); }
int link(const char *a, const char *n) { char b1[PATH_MAX], b2[PATH_MAX]; REAL(link); return real_link(map_(a, b1), map_(n, b2)); }
int symlink(const char *a, const char *n) { char b1[PATH_MAX], b2[PATH_MAX]; REAL(symlink); return real_symlink(map_(a, b1), map_(n, b2)); }
ssize_t readlink(const char *p, char *o, size_t n) { char b[PATH_MAX]; REAL(readlink); return real_readlink(map_(p, b), o, n); }
DIR *opendir(const char *p) { char b[PATH_MAX]; REAL(opendir); return real_opendir(map_(p, b)); }
int chmod(const char *p, mode_t m) { char b[PATH_MAX]; REAL(chmod); return real_chmod(map_(p, b), m); }
int chdir(const char *p) { char b[PATH_MAX]; REAL(chdir); return real_chdir(map_(p, b)); }
int utime(const char *p, const struct utimbuf *t) { char b[PATH_MAX]; REAL(utime); return real_utime(map_(p, b), t); }
int utimes(const char *p, const struct timeval t[2]) { char b[PATH_MAX]; REAL(utimes); return real_utimes(map_(p, b), t); }
char *realpath(const char *p, char *o) { char b[PATH_MAX]; REAL(realpath); return real_realpath(map_(p, b), o); }
int statfs(const char *p, struct statfs *s) { char b[PATH_MAX]; REAL(statfs); return real_statfs(map_(p, b), s); }
int statvfs(const char *p, struct statvfs *s) { char b[PATH_MAX]; REAL(statvfs); return real_statvfs(map_(p, b), s); }

int execve(const char *p, char *const argv[], char *const envp[]) {
    REAL(execve);
    const char *u = p ? strstr(p, "microsoft-edge:") : NULL;
    if (u) {
        char *const a[] = { (char *)edge_(), (char *)u, NULL };
        return real_execve(edge_(), a, envp);
    }
    return real_execve(p, argv, envp);
}
