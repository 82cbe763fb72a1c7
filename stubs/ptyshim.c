/* Stands in for a serial port's driver under Mono (LD_PRELOAD): a pty refuses the modem-line
   ioctls (TIOCMGET/TIOCMSET/TIOCMBIS/TIOCMBIC) and parity, so SerialPort.Open fails on it.
   Where the real call fails with ENOTTY/EINVAL, DTR/RTS are kept here and read back as on a
   loopback plug (CTS follows RTS, DSR and CD follow DTR), and parity and 7 data bits are dropped
   on the pty. With nothing waiting, a read of what is waiting returns nothing, as on Windows,
   and a Close ends a waiting read (see poll below). It also keeps a socket's receive timeout
   (see recvfrom) and maps backslashes in paths (see fix).
   Build: gcc -shared -fPIC -o ptyshim.so ptyshim.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <termios.h>
#include <poll.h>
#include <fcntl.h>
#include <unistd.h>

static int lines[1024];
static __thread int idle = -1, quiet = -1; /* see poll() below */

int ioctl(int fd, unsigned long req, ...)
{
    static int (*real)(int, unsigned long, ...);
    va_list ap;
    va_start(ap, req);
    int *arg = va_arg(ap, int *);
    va_end(ap);
    if (!real) real = dlsym(RTLD_NEXT, "ioctl");
    int r = real(fd, req, arg);
    if (req == FIONREAD && r == 0) idle = *arg == 0 && isatty(fd) ? fd : -1;
    if (r == 0 || (errno != ENOTTY && errno != EINVAL) || fd < 0 || fd >= 1024) return r;
    int *l = &lines[fd];
    switch (req) {
    case TIOCMGET: *arg = *l | (*l & TIOCM_RTS ? TIOCM_CTS : 0) | (*l & TIOCM_DTR ? TIOCM_DSR | TIOCM_CD : 0); return 0;
    case TIOCMSET: *l = *arg & (TIOCM_DTR | TIOCM_RTS); return 0;
    case TIOCMBIS: *l |= *arg; return 0;
    case TIOCMBIC: *l &= ~*arg; return 0;
    }
    return r;
}

int tcsetattr(int fd, int act, const struct termios *t)
{
    static int (*real)(int, int, const struct termios *);
    if (!real) real = dlsym(RTLD_NEXT, "tcsetattr");
    int r = real(fd, act, t);
    if (r == 0 || errno != EINVAL) return r;
    struct termios u = *t;
    u.c_cflag &= ~(PARENB | PARODD | CMSPAR);
    if (real(fd, act, &u) == 0) return 0;
    u.c_cflag = (u.c_cflag & ~CSIZE) | CS8;
    return real(fd, act, &u);
}

/* Windows returns at once from a serial read of 0 bytes, and from ReadExisting with nothing waiting;
   Mono first waits in poll() for data, up to the ReadTimeout (then TimeoutException) or for good.
   Mono reads BytesToRead (ioctl FIONREAD) just before such a read, so when this thread's last
   FIONREAD on a tty answered 0, the poll that follows on it ends as readable after at most 20 ms
   (sooner when data comes) and the read returns 0 bytes; a read of 1 byte or more right after a
   BytesToRead of 0 would too. The short wait keeps the forms' receive loops, which read what is
   waiting over and over, from taking a whole core and from being mid-pass when the port closes.
   Other waits on one tty keep their time limit but are cut into slices, as closing a descriptor
   does not wake poll(); once it has been closed the wait ends as readable and the read returns
   0 bytes, so a Close ends a waiting reader without an error. */
#include <time.h>

int poll(struct pollfd *fds, nfds_t n, int timeout)
{
    static int (*real)(struct pollfd *, nfds_t, int);
    if (!real) real = dlsym(RTLD_NEXT, "poll");
    int was = idle;
    idle = quiet = -1;
    if (n == 1 && fds[0].fd == was && (isatty(was) || fcntl(was, F_GETFD) == -1)) {
        if (timeout != 0) real(fds, n, timeout < 0 || timeout > 20 ? 20 : timeout);
        quiet = was; fds[0].revents = POLLIN; return 1;
    }
    if (n != 1 || timeout == 0 || !isatty(fds[0].fd)) return real(fds, n, timeout);
    struct timespec t0, t;
    clock_gettime(CLOCK_MONOTONIC, &t0);
    for (;;) {
        int slice = 50;
        if (timeout > 0) {
            clock_gettime(CLOCK_MONOTONIC, &t);
            int left = timeout - (int)((t.tv_sec - t0.tv_sec) * 1000 + (t.tv_nsec - t0.tv_nsec) / 1000000);
            if (left <= 0) return 0;
            if (left < slice) slice = left;
        }
        int r = real(fds, n, slice);
        if (r == 1 && fds[0].revents & POLLNVAL) { quiet = fds[0].fd; fds[0].revents = POLLIN; }
        if (r != 0) return r;
    }
}

ssize_t read(int fd, void *buf, size_t count)
{
    static ssize_t (*real)(int, void *, size_t);
    if (!real) real = dlsym(RTLD_NEXT, "read");
    if (fd >= 0 && fd == quiet) { quiet = -1; return 0; }
    return real(fd, buf, count);
}

/* A socket's ReceiveTimeout: Mono restarts a receive that a signal interrupts (its collector stops
   threads with signals), and the kernel then counts SO_RCVTIMEO afresh, so with collections more
   often than the timeout the receive never times out. On a blocking socket with a receive timeout
   the wait is done here against one deadline, and once it passes the receive fails with EAGAIN,
   which Mono reports as the timeout, as Windows does. */
#include <sys/socket.h>

ssize_t recvfrom(int fd, void *buf, size_t len, int flags, struct sockaddr *from, socklen_t *fromlen)
{
    static ssize_t (*real)(int, void *, size_t, int, struct sockaddr *, socklen_t *);
    static int (*rpoll)(struct pollfd *, nfds_t, int);
    if (!real) { real = dlsym(RTLD_NEXT, "recvfrom"); rpoll = dlsym(RTLD_NEXT, "poll"); }
    struct timeval tv;
    socklen_t sl = sizeof tv;
    if (!(flags & MSG_DONTWAIT) && getsockopt(fd, SOL_SOCKET, SO_RCVTIMEO, &tv, &sl) == 0
        && (tv.tv_sec || tv.tv_usec) && !(fcntl(fd, F_GETFL) & O_NONBLOCK)) {
        struct timespec t0, t;
        struct pollfd p = { fd, POLLIN, 0 };
        int timeout = tv.tv_sec * 1000 + tv.tv_usec / 1000;
        clock_gettime(CLOCK_MONOTONIC, &t0);
        for (;;) {
            clock_gettime(CLOCK_MONOTONIC, &t);
            int left = timeout - (int)((t.tv_sec - t0.tv_sec) * 1000 + (t.tv_nsec - t0.tv_nsec) / 1000000);
            int r = left > 0 ? rpoll(&p, 1, left) : 0;
            if (r == 0) { errno = EAGAIN; return -1; }
            if (r > 0 || errno != EINTR) break;
        }
    }
    return real(fd, buf, len, flags, from, fromlen);
}

/* Also stands in for MONO_IOMAP, which this Mono no longer honours: the forms open paths such as
   "save\x.csv" and "appendix\y.png", so a backslash in a path given to these calls is read as '/'. */
#include <stdio.h>
#include <string.h>
#include <dirent.h>
#include <sys/stat.h>

static const char *fix(const char *p, char *b)
{
    if (!p || !strchr(p, '\\')) return p;
    strncpy(b, p, 4095);
    b[4095] = 0;
    for (char *c = b; *c; c++) if (*c == '\\') *c = '/';
    return b;
}

#define PATHCALL(ret, name, decl, call) ret name decl { \
    static ret (*real) decl; char b[4096]; \
    if (!real) real = dlsym(RTLD_NEXT, #name); \
    path = fix(path, b); return real call; }
#define OPENCALL(name, decl, call) int name decl { \
    static int (*real) decl; char b[4096]; va_list ap; va_start(ap, flags); \
    int mode = va_arg(ap, int); va_end(ap); \
    if (!real) real = dlsym(RTLD_NEXT, #name); \
    path = fix(path, b); return real call; }

OPENCALL(open, (const char *path, int flags, ...), (path, flags, mode))
OPENCALL(open64, (const char *path, int flags, ...), (path, flags, mode))
OPENCALL(openat, (int dir, const char *path, int flags, ...), (dir, path, flags, mode))
OPENCALL(openat64, (int dir, const char *path, int flags, ...), (dir, path, flags, mode))
PATHCALL(FILE *, fopen, (const char *path, const char *m), (path, m))
PATHCALL(FILE *, fopen64, (const char *path, const char *m), (path, m))
PATHCALL(int, stat, (const char *path, struct stat *s), (path, s))
PATHCALL(int, lstat, (const char *path, struct stat *s), (path, s))
PATHCALL(int, stat64, (const char *path, struct stat64 *s), (path, s))
PATHCALL(int, lstat64, (const char *path, struct stat64 *s), (path, s))
PATHCALL(int, __xstat, (int v, const char *path, struct stat *s), (v, path, s))
PATHCALL(int, __lxstat, (int v, const char *path, struct stat *s), (v, path, s))
PATHCALL(int, __xstat64, (int v, const char *path, struct stat64 *s), (v, path, s))
PATHCALL(int, __lxstat64, (int v, const char *path, struct stat64 *s), (v, path, s))
PATHCALL(int, access, (const char *path, int m), (path, m))
PATHCALL(int, mkdir, (const char *path, mode_t m), (path, m))
PATHCALL(int, rmdir, (const char *path), (path))
PATHCALL(int, unlink, (const char *path), (path))
PATHCALL(DIR *, opendir, (const char *path), (path))
PATHCALL(char *, realpath, (const char *path, char *r), (path, r))
PATHCALL(int, chmod, (const char *path, mode_t m), (path, m))
