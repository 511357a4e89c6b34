/*
 * Stand-in for the modem signals of a serial line, for running synovo against the board
 * stand-in (board.py) on a pseudo-terminal. Loaded with LD_PRELOAD into mono.
 *
 * Mono's SerialPort.Open sets the RTS line with the ioctls TIOCMGET and TIOCMSET, which a
 * pseudo-terminal refuses with ENOTTY. Only when a modem-control request fails that way does
 * this answer success (TIOCMGET: no lines set); every other call goes to the real ioctl as it is.
 *
 * Build: gcc -shared -fPIC -o stubs/ptymodem.so stubs/ptymodem.c -ldl
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, void *);
    va_list args;
    void *arg;
    int result;

    va_start(args, request);
    arg = va_arg(args, void *);
    va_end(args);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");

    result = real_ioctl(fd, request, arg);
    if (result == -1 && errno == ENOTTY &&
        (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return result;
}
