/*
 * ptyioctl.c - a small LD_PRELOAD library for the relay stand-in's virtual serial line.
 *
 * Mono's System.IO.Ports.SerialPort sets DTR and RTS when it opens a port, through the
 * modem-line ioctls TIOCMGET, TIOCMSET, TIOCMBIS and TIOCMBIC. A pseudo-terminal (the
 * socat pty pair that stands in for the serial cable) has no modem lines and refuses them
 * with ENOTTY, so SerialPort.Open fails with "Inappropriate ioctl for device".
 *
 * This wrapper passes every ioctl to the real one (found with dlsym(RTLD_NEXT)). Only when
 * one of those four requests fails with ENOTTY does it report success instead, with an
 * all-zero line state for TIOCMGET. Everything else is unchanged.
 *
 * Build: gcc -shared -fPIC -o ptyioctl.so ptyioctl.c -ldl
 * Use:   LD_PRELOAD=/abs/path/ptyioctl.so mono Program.exe
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <stddef.h>
#include <sys/ioctl.h>

typedef int (*ioctl_fn)(int, unsigned long, ...);

int ioctl(int fd, unsigned long request, ...)
{
    static ioctl_fn real_ioctl = NULL;
    va_list ap;
    void *arg;
    int rc;
    int saved_errno = errno;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);

    if (real_ioctl == NULL) {
        real_ioctl = (ioctl_fn)dlsym(RTLD_NEXT, "ioctl");
        if (real_ioctl == NULL) {
            errno = ENOSYS;
            return -1;
        }
    }

    rc = real_ioctl(fd, request, arg);
    if (rc == -1 && errno == ENOTTY &&
        (request == TIOCMGET || request == TIOCMSET ||
         request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET && arg != NULL)
            *(int *)arg = 0;
        errno = saved_errno;
        return 0;
    }
    return rc;
}
