/* Stand-in for a cable's modem lines: a pseudo-terminal has no DTR/RTS/CTS lines, so Mono's
 * SerialPort.Open fails on one ("Inappropriate ioctl for device"). Preloaded
 * (LD_PRELOAD=.../ptyshim.so), this lets the modem-line ioctls succeed where the real call
 * fails, TIOCMGET reporting no lines set, and passes every other call on unchanged.
 * Build: gcc -shared -fPIC -o ptyshim.so ptyshim.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real)(int, unsigned long, void *);
    va_list ap;
    void *arg;
    int r;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (!real)
        real = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");
    r = real(fd, request, arg);
    if (r == -1 && (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET)
            *(int *)arg = 0;
        r = 0;
    }
    return r;
}
