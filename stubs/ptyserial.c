/*
 * Stand-in for the modem lines of the serial cable to the engine control unit, which can't be
 * had here: the unit's stand-in (stubs/Equipo) sits behind a pseudo-terminal, and a pty has no
 * modem lines, so Mono's SerialPort fails to open it ("Inappropriate ioctl for device").
 *
 * Loaded with LD_PRELOAD, this wraps ioctl(): when TIOCMGET, TIOCMSET, TIOCMBIS or TIOCMBIC fails
 * with ENOTTY, it succeeds instead on a set of lines kept here, as a cable would: DTR and RTS are
 * what the program sets, and the far end always shows CTS, DSR and carrier. Every other call,
 * and every call that works, is left to the real ioctl.
 *
 *   gcc -shared -fPIC -o ptyserial.so ptyserial.c -ldl
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

static int lines = TIOCM_DTR | TIOCM_RTS;

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list ap;
    void *arg;
    int r, saved = errno;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    r = real_ioctl(fd, request, arg);
    if (r != -1 || errno != ENOTTY || !arg)
        return r;
    switch (request) {
    case TIOCMGET:
        *(int *)arg = lines | TIOCM_CTS | TIOCM_DSR | TIOCM_CAR;
        break;
    case TIOCMSET:
        lines = *(int *)arg & (TIOCM_DTR | TIOCM_RTS);
        break;
    case TIOCMBIS:
        lines |= *(int *)arg & (TIOCM_DTR | TIOCM_RTS);
        break;
    case TIOCMBIC:
        lines &= ~*(int *)arg;
        break;
    default:
        return r;
    }
    errno = saved;
    return 0;
}
