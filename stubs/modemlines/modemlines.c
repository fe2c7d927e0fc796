/* Stand-in for a serial port's modem lines, preloaded (LD_PRELOAD) into Mono: a pseudo-terminal has
 * none, and the kernel answers TIOCMGET, TIOCMSET, TIOCMBIS and TIOCMBIC with ENOTTY, which Mono's
 * SerialPort.Open does not take as "no modem lines". Where the kernel says ENOTTY to one of these four,
 * this answers success (TIOCMGET: no line set); every other call goes to the real ioctl unchanged. */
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
    if (result == -1 && errno == ENOTTY &&
        (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET && arg)
            *(int *)arg = 0;
        errno = 0;
        return 0;
    }
    return result;
}
