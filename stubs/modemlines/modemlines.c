/*
 * Stand-in for the modem-control lines (DTR, RTS, CTS, ...) that a pseudo-terminal lacks.
 * Mono's SerialPort.Open sets DTR and RTS through ioctl; a pty refuses those requests, so the
 * open fails. Preloaded (LD_PRELOAD) into the program and the pocket stand-in, this library
 * answers the modem-line requests with success when the device refuses them; every other ioctl
 * goes to the C library unchanged.
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list ap;
    void *arg;
    int rc;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    rc = real_ioctl(fd, request, arg);
    if (rc == -1 && (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET && arg)
            *(int *)arg = 0;
        return 0;
    }
    return rc;
}
