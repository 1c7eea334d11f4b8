/* Stand-in for the modem lines a pseudo-terminal lacks (test and try only, not product code).
 * Mono's SerialPort sets DTR/RTS with TIOCMBIS/TIOCMBIC/TIOCMGET/TIOCMSET, which a pty refuses
 * with ENOTTY; this LD_PRELOAD library answers those four with success ("no lines set").
 * gcc -shared -fPIC -O2 -o stubs/ptyshim.so stubs/ptyshim.c -ldl ; LD_PRELOAD=$PWD/stubs/ptyshim.so mono … */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
int ioctl(int fd, unsigned long req, ...) {
    static int (*real)(int, unsigned long, ...) = 0;
    va_list ap; va_start(ap, req); void *arg = va_arg(ap, void *); va_end(ap);
    if (!real) real = dlsym(RTLD_NEXT, "ioctl");
    int r = real(fd, req, arg);
    if (r == -1 && errno == ENOTTY &&
        (req == TIOCMGET || req == TIOCMSET || req == TIOCMBIS || req == TIOCMBIC)) {
        if (req == TIOCMGET && arg) *(int *)arg = 0;
        errno = 0; return 0;
    }
    return r;
}
