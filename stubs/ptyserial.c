/* STAND-IN helper for a serial cable: Mono's SerialPort.Open sets DTR with ioctl(TIOCMGET/TIOCMSET),
 * which a pty refuses with ENOTTY. Loaded with LD_PRELOAD, this ioctl calls the real one and, only
 * where that fails with ENOTTY for those two requests, answers success (no modem signals), so the
 * program can open one end of a pty pair as its serial port. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list args;
    void *arg;
    int result;

    va_start(args, request);
    arg = va_arg(args, void *);
    va_end(args);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    result = real_ioctl(fd, request, arg);
    if (result == -1 && errno == ENOTTY && (request == TIOCMGET || request == TIOCMSET)) {
        if (request == TIOCMGET && arg)
            *(int *)arg = 0;
        errno = 0;
        return 0;
    }
    return result;
}
