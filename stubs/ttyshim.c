/*
 * ttyshim.c - LD_PRELOAD shim that lets Mono's SerialPort open a pseudo-terminal
 * in place of the shift controller's USB serial port.
 *
 * Mono's System.IO.Ports.SerialPort opens the port with modem-line and
 * custom-baud ioctls (DTR through TIOCMBIS, 125000 baud through
 * TIOCGSERIAL/TIOCSSERIAL, BreakState through TIOCSBRK/TIOCCBRK). A pty
 * answers several of these with ENOTTY or EINVAL, and Open then fails with
 * "Inappropriate ioctl for device". This library wraps ioctl(): the real call
 * is always made first, and only when it fails with ENOTTY or EINVAL for one
 * of the requests below is success reported instead:
 *   TIOCGSERIAL  -> success, the serial_struct is zeroed
 *   TIOCSSERIAL, TIOCMBIS, TIOCMBIC, TIOCMSET, TIOCSBRK, TIOCCBRK -> success
 *   TIOCMGET     -> success, no modem lines set (0)
 * Every other request, and every call that succeeds or fails otherwise, is
 * passed through unchanged.
 *
 * Build: gcc -shared -fPIC -o ttyshim.so ttyshim.c -ldl
 * Use:   LD_PRELOAD=/path/to/ttyshim.so mono Program.exe
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <string.h>
#include <sys/ioctl.h>
#include <linux/serial.h>

typedef int (*ioctl_fn)(int, unsigned long, ...);

static ioctl_fn real_ioctl_fn(void)
{
    static ioctl_fn real;
    if (!real)
        real = (ioctl_fn)dlsym(RTLD_NEXT, "ioctl");
    return real;
}

int ioctl(int fd, unsigned long request, ...)
{
    va_list ap;
    void *arg;
    int rc;
    int saved;
    ioctl_fn real = real_ioctl_fn();

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);

    if (!real) {
        errno = ENOSYS;
        return -1;
    }

    rc = real(fd, request, arg);
    if (rc != -1)
        return rc;

    saved = errno;
    if (saved != ENOTTY && saved != EINVAL)
        return rc;

    switch (request) {
    case TIOCGSERIAL:
        if (arg)
            memset(arg, 0, sizeof(struct serial_struct));
        errno = 0;
        return 0;
    case TIOCMGET:
        if (arg)
            *(int *)arg = 0;
        errno = 0;
        return 0;
    case TIOCSSERIAL:
    case TIOCMBIS:
    case TIOCMBIC:
    case TIOCMSET:
    case TIOCSBRK:
    case TIOCCBRK:
        errno = 0;
        return 0;
    default:
        errno = saved;
        return rc;
    }
}
