/* Stands in for a serial port's driver under Mono (LD_PRELOAD): a pty refuses the modem-line
   ioctls (TIOCMGET/TIOCMSET/TIOCMBIS/TIOCMBIC) and parity, so SerialPort.Open fails on it.
   Where the real call fails with ENOTTY/EINVAL, DTR/RTS are kept here and read back as on a
   loopback plug (CTS follows RTS, DSR and CD follow DTR), and parity is dropped on the pty.
   Build: gcc -shared -fPIC -o ptyshim.so ptyshim.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <termios.h>

static int lines[1024];

int ioctl(int fd, unsigned long req, ...)
{
    static int (*real)(int, unsigned long, ...);
    va_list ap;
    va_start(ap, req);
    int *arg = va_arg(ap, int *);
    va_end(ap);
    if (!real) real = dlsym(RTLD_NEXT, "ioctl");
    int r = real(fd, req, arg);
    if (r == 0 || (errno != ENOTTY && errno != EINVAL) || fd < 0 || fd >= 1024) return r;
    int *l = &lines[fd];
    switch (req) {
    case TIOCMGET: *arg = *l | (*l & TIOCM_RTS ? TIOCM_CTS : 0) | (*l & TIOCM_DTR ? TIOCM_DSR | TIOCM_CD : 0); return 0;
    case TIOCMSET: *l = *arg; return 0;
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
    if (r == 0 || errno != EINVAL || !(t->c_cflag & PARENB)) return r;
    struct termios u = *t;
    u.c_cflag &= ~(PARENB | PARODD | CMSPAR);
    return real(fd, act, &u);
}
