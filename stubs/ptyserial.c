/*
 * ptyserial: a stand-in for a serial cable's modem lines, preloaded into mono (LD_PRELOAD) so
 * that System.IO.Ports.SerialPort can open a pseudo-terminal that stands in for the pager's port.
 *
 * Mono's serial helper sets DTR and RTS and reads the modem lines with ioctls that a pty lacks
 * (ENOTTY, "Inappropriate ioctl for device"). On a pty slave only, this library answers them:
 * setting DTR and RTS succeeds, and the lines read as a connected cable (carrier detect, DSR and
 * CTS up), so SerialPort.CDHolding is True. Every other call, and every call on any other file,
 * goes to the real ioctl.
 *
 * Unplugging: while the file named by the environment variable PAGER_UNPLUGGED exists, the cable
 * reads as pulled out (carrier detect, DSR and CTS down); remove the file to plug it back.
 *
 * A pty has no parity: the kernel drops PARENB, and glibc's tcsetattr, seeing the flag not kept,
 * then fails with EINVAL (from the second open of the same pty on). So on a pty slave the parity
 * flags are taken out before the real tcsetattr; the bytes pass unchanged either way.
 *
 * Build: gcc -shared -fPIC -O2 -o ptyserial.so ptyserial.c -ldl
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <sys/stat.h>
#include <sys/sysmacros.h>
#include <stdlib.h>
#include <termios.h>
#include <unistd.h>

/* Unix98 pty slaves (/dev/pts/N) use majors 136 to 143. */
#define PTY_SLAVE_MAJOR_FIRST 136
#define PTY_SLAVE_MAJOR_LAST 143

/* The lines the other end of the cable holds up. */
#define CABLE_LINES (TIOCM_CD | TIOCM_DSR | TIOCM_CTS)

#define MAX_FDS 4096

/* DTR and RTS as last set on each fd. */
static int set_lines[MAX_FDS];

static int is_pty_slave(int fd)
{
    struct stat st;
    if (fd < 0 || fd >= MAX_FDS || fstat(fd, &st) != 0 || !S_ISCHR(st.st_mode))
        return 0;
    return major(st.st_rdev) >= PTY_SLAVE_MAJOR_FIRST && major(st.st_rdev) <= PTY_SLAVE_MAJOR_LAST;
}

static int unplugged(void)
{
    const char *file = getenv("PAGER_UNPLUGGED");
    return file && *file && access(file, F_OK) == 0;
}

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list ap;
    void *arg;
    int *bits;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);

    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");

    switch (request) {
    case TIOCMGET:
    case TIOCMSET:
    case TIOCMBIS:
    case TIOCMBIC:
        if (!is_pty_slave(fd))
            break;
        bits = (int *)arg;
        if (request == TIOCMGET)
            *bits = (set_lines[fd] & (TIOCM_DTR | TIOCM_RTS)) | (unplugged() ? 0 : CABLE_LINES);
        else if (request == TIOCMSET)
            set_lines[fd] = *bits & (TIOCM_DTR | TIOCM_RTS);
        else if (request == TIOCMBIS)
            set_lines[fd] |= *bits & (TIOCM_DTR | TIOCM_RTS);
        else
            set_lines[fd] &= ~(*bits & (TIOCM_DTR | TIOCM_RTS));
        return 0;
    }
    return real_ioctl(fd, request, arg);
}

int tcsetattr(int fd, int optional_actions, const struct termios *termios_p)
{
    static int (*real_tcsetattr)(int, int, const struct termios *);
    struct termios without_parity;

    if (!real_tcsetattr)
        real_tcsetattr = (int (*)(int, int, const struct termios *))dlsym(RTLD_NEXT, "tcsetattr");

    if (termios_p && is_pty_slave(fd)) {
        without_parity = *termios_p;
        without_parity.c_cflag &= ~(PARENB | PARODD);
        return real_tcsetattr(fd, optional_actions, &without_parity);
    }
    return real_tcsetattr(fd, optional_actions, termios_p);
}
