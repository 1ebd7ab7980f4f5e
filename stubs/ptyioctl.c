/* Part of the generator's stand-in, preloaded into the program (LD_PRELOAD): Mono's SerialPort
   sets and reads the DTR and RTS lines when it opens a port, and a pseudo-terminal has no modem
   lines, so those ioctls fail with "Inappropriate ioctl for device". Here the TIOCMGET, TIOCMSET,
   TIOCMBIS and TIOCMBIC requests succeed on such a device (reading no lines set); every other
   call goes to the C library unchanged. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list args;
    void *arg;
    int result;

    va_start(args, request);
    arg = va_arg(args, void *);
    va_end(args);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    result = real_ioctl(fd, request, arg);
    if (result == -1 && (errno == ENOTTY || errno == EINVAL) &&
        (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return result;
}
