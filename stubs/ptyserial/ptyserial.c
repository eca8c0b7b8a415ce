/*
 * STAND-IN for a serial port's modem lines, loaded with LD_PRELOAD: the one part of the sensor
 * stand-in that cannot be Visual Basic. Mono's SerialPort.Open sets DTR and RTS with the
 * TIOCMGET/TIOCMBIS/TIOCMBIC/TIOCMSET ioctls, which a Linux pseudo-terminal refuses with ENOTTY.
 * Where the real ioctl refuses one of those on a terminal, this answers it as a serial port
 * would, keeping each descriptor's lines; every other call, and any real port, is left alone.
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <unistd.h>

static int lines[1024];

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list ap;
    va_start(ap, request);
    int *arg = va_arg(ap, int *);
    va_end(ap);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    int result = real_ioctl(fd, request, arg);
    if (result == 0 || (errno != ENOTTY && errno != EINVAL) || fd < 0 || fd >= 1024 || !isatty(fd))
        return result;
    switch (request) {
    case TIOCMGET: *arg = lines[fd] | TIOCM_CTS | TIOCM_DSR | TIOCM_CD; return 0;
    case TIOCMSET: lines[fd] = *arg; return 0;
    case TIOCMBIS: lines[fd] |= *arg; return 0;
    case TIOCMBIC: lines[fd] &= ~*arg; return 0;
    default: return result;
    }
}
