/* Stand-in for what a pty lacks of a real serial port, so that Mono's SerialPort can open one.
 * Modem lines: TIOCMGET/TIOCMSET fail with ENOTTY on a pty; they are answered with success (no
 * lines set) when the real call fails so. Parity: a pty drops PARENB/PARODD, so tcsetattr fails
 * with EINVAL when asked for parity; it is set without parity, and the parity asked for is given
 * back by tcgetattr on that descriptor. Preloaded with LD_PRELOAD; every other call passes on unchanged. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <termios.h>
#include <unistd.h>

static tcflag_t parity[4096];

int ioctl(int fd, unsigned long req, ...)
{
    static int (*real)(int, unsigned long, ...);
    va_list ap;
    va_start(ap, req);
    void *arg = va_arg(ap, void *);
    va_end(ap);
    if (!real) real = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    int r = real(fd, req, arg);
    if (r == -1 && errno == ENOTTY && (req == TIOCMGET || req == TIOCMSET)) {
        if (req == TIOCMGET && arg) *(int *)arg = 0;
        errno = 0;
        return 0;
    }
    return r;
}

int tcsetattr(int fd, int act, const struct termios *t)
{
    static int (*real)(int, int, const struct termios *);
    if (!real) real = (int (*)(int, int, const struct termios *))dlvsym(RTLD_NEXT, "tcsetattr", "GLIBC_2.2.5");
    int r = real(fd, act, t);
    if (r == -1 && errno == EINVAL && (t->c_cflag & PARENB)) {
        struct termios plain = *t;
        plain.c_cflag &= ~(PARENB | PARODD);
        r = real(fd, act, &plain);
    }
    if (r == 0 && fd >= 0 && fd < 4096) parity[fd] = t->c_cflag & (PARENB | PARODD);
    return r;
}

int tcgetattr(int fd, struct termios *t)
{
    static int (*real)(int, struct termios *);
    if (!real) real = (int (*)(int, struct termios *))dlvsym(RTLD_NEXT, "tcgetattr", "GLIBC_2.2.5");
    int r = real(fd, t);
    if (r == 0 && fd >= 0 && fd < 4096 && !(t->c_cflag & PARENB)) t->c_cflag |= parity[fd];
    return r;
}

int close(int fd)
{
    static int (*real)(int);
    if (!real) real = (int (*)(int))dlsym(RTLD_NEXT, "close");
    if (fd >= 0 && fd < 4096) parity[fd] = 0;
    return real(fd);
}
