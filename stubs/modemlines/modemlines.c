/* Stand-in for the modem lines of a serial port with an IrDA dongle (FTDI), for SMARTTOOL on a
 * pseudo-terminal. LD_PRELOAD library: Mono's SerialPort (libMonoPosixHelper set_signal /
 * get_signals) sets and reads DTR/RTS/CTS/DSR through ioctl TIOCMGET/TIOCMSET/TIOCMBIS/TIOCMBIC,
 * which a pty refuses (ENOTTY/EINVAL). Only then the call is answered here from a line state
 * kept per process, looped like the dongle: RTS -> CTS, DTR -> DSR. Real ports are untouched.
 * Also stands in for the Windows driver on ReadExisting with nothing pending: Mono's
 * SerialPort.ReadExisting does ioctl FIONREAD (0), then poll_serial, then read(fd, buf, 0), so it
 * waits ReadTimeout and throws TimeoutException where .NET returns "" at once. A poll for input
 * that directly follows a FIONREAD of 0 on a tty returns "ready" at once; a following read of 0
 * bytes returns 0, a read of more bytes first does the real wait (no data: EAGAIN).
 * Build: gcc -shared -fPIC -O2 -o modemlines.so modemlines.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <poll.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <termios.h>
#include <unistd.h>

#pragma GCC diagnostic ignored "-Wmaybe-uninitialized"

#define MAXFD 1024
static int lines;           /* TIOCM_* bits of this process */
static int empty[MAXFD];    /* 1: last FIONREAD on this tty gave 0; 2: poll answered "ready" */
static int wait_ms[MAXFD];  /* timeout of that poll */

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list ap;
    void *arg;
    int r, e, *p;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    r = real_ioctl(fd, request, arg);
    if (request == FIONREAD && fd >= 0 && fd < MAXFD)
        empty[fd] = (r == 0 && arg && *(int *)arg == 0 && isatty(fd));
    if (r != -1 || (request != TIOCMGET && request != TIOCMSET && request != TIOCMBIS && request != TIOCMBIC))
        return r;
    e = errno;
    if ((e != ENOTTY && e != EINVAL) || !isatty(fd) || !arg) {
        errno = e;
        return r;
    }
    p = (int *)arg;
    switch (request) {
    case TIOCMGET: *p = lines; return 0;
    case TIOCMSET: lines = *p; break;
    case TIOCMBIS: lines |= *p; break;
    case TIOCMBIC: lines &= ~*p; break;
    }
    lines &= ~(TIOCM_CTS | TIOCM_DSR);
    if (lines & TIOCM_RTS) lines |= TIOCM_CTS;
    if (lines & TIOCM_DTR) lines |= TIOCM_DSR;
    return 0;
}

int poll(struct pollfd *fds, nfds_t nfds, int timeout)
{
    static int (*real_poll)(struct pollfd *, nfds_t, int);
    int fd = nfds == 1 ? fds[0].fd : -1;

    if (!real_poll)
        real_poll = (int (*)(struct pollfd *, nfds_t, int))dlsym(RTLD_NEXT, "poll");
    if (fd >= 0 && fd < MAXFD && empty[fd] == 1 && (fds[0].events & POLLIN) && isatty(fd)) {
        empty[fd] = 2;
        wait_ms[fd] = timeout;
        fds[0].revents = POLLIN;
        return 1;
    }
    if (fd >= 0 && fd < MAXFD) empty[fd] = 0;
    return real_poll(fds, nfds, timeout);
}

ssize_t read(int fd, void *buf, size_t count)
{
    static ssize_t (*real_read)(int, void *, size_t);
    struct pollfd p;

    if (!real_read)
        real_read = (ssize_t (*)(int, void *, size_t))dlsym(RTLD_NEXT, "read");
    if (fd >= 0 && fd < MAXFD && empty[fd]) {
        int answered = empty[fd] == 2 && isatty(fd);
        empty[fd] = 0;
        if (answered && count == 0)
            return 0;
        if (answered) {
            p.fd = fd; p.events = POLLIN; p.revents = 0;
            if (poll(&p, 1, wait_ms[fd]) < 1) { errno = EAGAIN; return -1; }
        }
    }
    return real_read(fd, buf, count);
}
