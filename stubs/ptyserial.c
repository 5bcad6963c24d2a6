/* Stand-in, not part of the program: lets Mono 6.8 open a pseudo-terminal (socat's cable to the
 * radio stand-in) as a SerialPort. Mono's helper treats only EINVAL from TIOCMGET as "pseudo-tty";
 * kernels from 5.13 answer ENOTTY, so Open fails. Loaded with LD_PRELOAD, this answers the
 * modem-line ioctls on a pty as a UART would. Build: gcc -shared -fPIC -o ptyserial.so ptyserial.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <unistd.h>

static int lines = TIOCM_DTR | TIOCM_RTS | TIOCM_DSR | TIOCM_CTS | TIOCM_CD;

int ioctl(int fd, unsigned long req, ...)
{
    static int (*real)(int, unsigned long, ...);
    va_list ap;
    va_start(ap, req);
    void *arg = va_arg(ap, void *);
    va_end(ap);
    if (!real)
        real = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    int r = real(fd, req, arg);
    if (r == 0 || errno != ENOTTY || !arg ||
        (req != TIOCMGET && req != TIOCMSET && req != TIOCMBIS && req != TIOCMBIC) || !isatty(fd))
        return r;
    int *bits = arg;
    if (req == TIOCMGET) *bits = lines;
    else if (req == TIOCMSET) lines = *bits;
    else if (req == TIOCMBIS) lines |= *bits;
    else lines &= ~*bits;
    errno = 0;
    return 0;
}
