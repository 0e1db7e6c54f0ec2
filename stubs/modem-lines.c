/* Stand-in for the modem lines (DTR, RTS, ...) of a serial cable, which the unit's
 * pseudo-terminal (stubs/serial-port.sh) does not have. Mono's SerialPort.Open sets DTR and
 * RTS through TIOCMGET/TIOCMSET, and a pseudo-terminal refuses both with ENOTTY. Loaded with
 * LD_PRELOAD, this ioctl keeps the lines itself where the real call fails that way, and passes
 * every other call on unchanged. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    static int lines;
    va_list ap;
    void *arg;
    int result;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    result = real_ioctl(fd, request, arg);
    if (result == -1 && errno == ENOTTY && (request == TIOCMGET || request == TIOCMSET)) {
        if (request == TIOCMGET)
            *(int *)arg = lines;
        else
            lines = *(int *)arg;
        return 0;
    }
    return result;
}
