/* ptyfix.so: LD_PRELOAD library that lets Mono's SerialPort open the pseudo-terminal of the
   stand-in device (stubs/ZPidSimulatore). A pty refuses the modem-line ioctls TIOCMGET/TIOCMSET/
   TIOCMBIS/TIOCMBIC (ENOTTY), which Mono always sends for DTR/RTS: here they succeed. A pty also
   drops the parity bit, and glibc's tcsetattr then fails with EINVAL: here it is set again
   without parity (the stand-in cannot see parity anyway).
   Build: gcc -shared -fPIC -o stubs/ptyfix.so stubs/ptyfix.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <termios.h>

int ioctl(int fd, unsigned long req, ...)
{
    static int (*vero)(int, unsigned long, ...);
    va_list ap;
    va_start(ap, req);
    void *arg = va_arg(ap, void *);
    va_end(ap);
    if (!vero)
        vero = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    int r = vero(fd, req, arg);
    if (r < 0 && errno == ENOTTY && (req == TIOCMGET || req == TIOCMSET || req == TIOCMBIS || req == TIOCMBIC)) {
        if (req == TIOCMGET && arg)
            *(int *)arg = 0;
        return 0;
    }
    return r;
}

int tcsetattr(int fd, int act, const struct termios *t)
{
    static int (*vero)(int, int, const struct termios *);
    if (!vero)
        vero = (int (*)(int, int, const struct termios *))dlsym(RTLD_NEXT, "tcsetattr");
    int r = vero(fd, act, t);
    if (r < 0 && errno == EINVAL && (t->c_cflag & PARENB)) {
        struct termios s = *t;
        s.c_cflag &= ~(PARENB | PARODD);
        r = vero(fd, act, &s);
    }
    return r;
}
