/* Stand-in for a serial cable's modem lines (DTR, RTS, CTS, DSR, CD), which a pty lacks.
 * Mono's SerialPort.Open sets and reads these lines with TIOCMGET/TIOCMSET/TIOCMBIS/TIOCMBIC;
 * a pty refuses them (ENOTTY), so Open fails on the pty that stands in for COM1. Preloaded
 * (LD_PRELOAD), this library answers those four requests on a terminal that refuses them,
 * keeping the lines in one variable; every other call goes to the real ioctl. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <unistd.h>

static int lines = TIOCM_CTS | TIOCM_DSR | TIOCM_CD;

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list ap;
    va_start(ap, request);
    void *arg = va_arg(ap, void *);
    va_end(ap);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    int r = real_ioctl(fd, request, arg);
    if (r == -1 && errno == ENOTTY && isatty(fd)) {
        int *p = arg;
        switch (request) {
        case TIOCMGET: *p = lines; return 0;
        case TIOCMSET: lines = *p; return 0;
        case TIOCMBIS: lines |= *p; return 0;
        case TIOCMBIC: lines &= ~*p; return 0;
        }
        errno = ENOTTY;
    }
    return r;
}
