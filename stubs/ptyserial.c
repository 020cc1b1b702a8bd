/* Stand-in for a serial port's line settings on a pseudo-terminal, loaded with LD_PRELOAD into Mono
 * so that SerialPort.Open works on a pty:
 * - a pty has no DTR/RTS lines and refuses TIOCMGET/TIOCMSET/TIOCMBIS/TIOCMBIC; these succeed here
 *   with no line set;
 * - a pty has no parity: the kernel drops PARENB and glibc's tcsetattr then reports EINVAL, so the
 *   parity bits are left out of the request here.
 * Everything else goes to the real functions. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <termios.h>
#include <unistd.h>

static int (*real_ioctl)(int, unsigned long, ...);

static int modem_request(unsigned long request)
{
    return request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC;
}

/* A terminal that refuses the modem-line requests is a pseudo-terminal. */
static int is_pty(int fd)
{
    int lines;
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    return isatty(fd) && real_ioctl(fd, TIOCMGET, &lines) == -1 && (errno == ENOTTY || errno == EINVAL);
}

int ioctl(int fd, unsigned long request, ...)
{
    va_list args;
    va_start(args, request);
    void *arg = va_arg(args, void *);
    va_end(args);
    if (modem_request(request) && is_pty(fd)) {
        if (request == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return real_ioctl(fd, request, arg);
}

int tcsetattr(int fd, int optional_actions, const struct termios *termios_p)
{
    static int (*real_tcsetattr)(int, int, const struct termios *);
    if (!real_tcsetattr)
        real_tcsetattr = (int (*)(int, int, const struct termios *))dlsym(RTLD_NEXT, "tcsetattr");
    if (is_pty(fd)) {
        struct termios without_parity = *termios_p;
        without_parity.c_cflag &= ~(PARENB | PARODD);
        return real_tcsetattr(fd, optional_actions, &without_parity);
    }
    return real_tcsetattr(fd, optional_actions, termios_p);
}
