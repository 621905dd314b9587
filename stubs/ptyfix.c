/* Stand-in for a real serial cable: LD_PRELOAD library that lets Mono's SerialPort open a pty.
   A pty has no modem lines (TIOCM* ioctls fail with ENOTTY) and refuses parity (tcsetattr with
   PARENB fails with EINVAL); here those calls succeed and tcgetattr reports the parity asked. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <termios.h>

static tcflag_t asked[1024];

int ioctl(int fd, unsigned long req, ...)
{
    static int (*real)(int, unsigned long, void *);
    va_list ap;
    va_start(ap, req);
    void *arg = va_arg(ap, void *);
    va_end(ap);
    if (!real) real = dlsym(RTLD_NEXT, "ioctl");
    int r = real(fd, req, arg);
    if (r == -1 && errno == ENOTTY &&
        (req == TIOCMBIS || req == TIOCMBIC || req == TIOCMSET || req == TIOCMGET)) {
        if (req == TIOCMGET) *(int *)arg = TIOCM_DTR | TIOCM_RTS | TIOCM_CTS | TIOCM_DSR | TIOCM_CD;
        return 0;
    }
    return r;
}

int tcsetattr(int fd, int act, const struct termios *t)
{
    static int (*real)(int, int, const struct termios *);
    if (!real) real = dlsym(RTLD_NEXT, "tcsetattr");
    struct termios c = *t;
    c.c_cflag &= ~(PARENB | PARODD);
    int r = real(fd, act, &c);
    if (r == 0 && fd >= 0 && fd < 1024) asked[fd] = t->c_cflag & (PARENB | PARODD);
    return r;
}

int tcgetattr(int fd, struct termios *t)
{
    static int (*real)(int, struct termios *);
    if (!real) real = dlsym(RTLD_NEXT, "tcgetattr");
    int r = real(fd, t);
    if (r == 0 && fd >= 0 && fd < 1024) t->c_cflag |= asked[fd];
    return r;
}
