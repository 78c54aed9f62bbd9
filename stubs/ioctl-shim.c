/* LD_PRELOAD shim for running the program against the device stand-in (stubs/with-device builds it
 * with cc; the .so is never committed). Mono's SerialPort sets DTR and RTS when it opens a port, and
 * Linux answers those modem-line ioctls on a pseudo-terminal with ENOTTY, so Mono throws
 * "Inappropriate ioctl for device". This wraps ioctl and turns that answer into success for
 * TIOCMGET, TIOCMSET, TIOCMBIS and TIOCMBIC only; every other call is passed on unchanged. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, void *);
    va_list args;
    va_start(args, request);
    void *arg = va_arg(args, void *);
    va_end(args);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");
    int result = real_ioctl(fd, request, arg);
    if (result == -1 && errno == ENOTTY &&
        (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET && arg)
            *(int *)arg = 0;
        return 0;
    }
    return result;
}
