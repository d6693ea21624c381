/*
 * Stand-in for the modem lines that a pseudo-terminal lacks, preloaded with LD_PRELOAD when the
 * program or its tests run against the Arduino stand-in (arduino.sh). Mono's SerialPort.Open sets
 * DTR and RTS, and on a pty this kernel answers ENOTTY, which Mono 6.8 does not expect. Where the
 * kernel gives that answer to TIOCMGET, TIOCMSET, TIOCMBIS or TIOCMBIC, the call succeeds here
 * instead, TIOCMGET reporting no line set. Every other call goes to the C library untouched.
 * Built by run.sh: gcc -shared -fPIC -o modemlines.so modemlines.c -ldl
 */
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
        if (request == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return result;
}
