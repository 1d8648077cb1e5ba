/* Stand-in for the modem-control lines (DTR, RTS ...) of the serial port behind the customer
 * display. The display is stood in for by a pseudo-terminal, which has no such lines: the kernel
 * answers their ioctls with ENOTTY, and Mono's SerialPort.Open gives up. Loaded with LD_PRELOAD,
 * this keeps the lines' bits per descriptor and answers those ioctls as a serial port would;
 * every other ioctl goes to the kernel unchanged. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

static int lines[1024];

int ioctl(int fd, unsigned long request, ...) {
    static int (*real)(int, unsigned long, ...);
    va_list ap;
    va_start(ap, request);
    void *arg = va_arg(ap, void *);
    va_end(ap);
    if (!real) real = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    int r = real(fd, request, arg);
    if (r == 0 || errno != ENOTTY || fd < 0 || fd >= 1024) return r;
    switch (request) {
    case TIOCMGET: *(int *)arg = lines[fd]; return 0;
    case TIOCMSET: lines[fd] = *(int *)arg; return 0;
    case TIOCMBIS: lines[fd] |= *(int *)arg; return 0;
    case TIOCMBIC: lines[fd] &= ~*(int *)arg; return 0;
    }
    return r;
}
