/* Stand-in for the modem-control lines of a serial GPI box's RS-232 port, for runs where the port is
   one end of a pseudo-terminal pair (socat). Mono's serial port sets DTR/RTS through ioctl, which a
   pty refuses; loaded with LD_PRELOAD, this answers those requests for pty slaves (no lines set) and
   passes every other ioctl on to libc.
   Build: gcc -shared -fPIC -O2 -o ptyserial.so ptyserial.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <sys/stat.h>
#include <sys/sysmacros.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real)(int, unsigned long, ...);
    va_list ap;
    void *arg;
    struct stat st;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC) {
        /* Unix98 pty slaves are majors 136-143 (/dev/pts/N). */
        if (fstat(fd, &st) == 0 && S_ISCHR(st.st_mode) && major(st.st_rdev) >= 136 && major(st.st_rdev) <= 143) {
            if (request == TIOCMGET && arg) *(int *)arg = 0;
            return 0;
        }
    }
    if (!real) real = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    return real(fd, request, arg);
}
