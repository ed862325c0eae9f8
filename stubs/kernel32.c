/*
 * Stand-in for the Windows kernel32 serial calls that Comm.ComCtrlBase makes, for Linux and
 * Mono, built as libkernel32.so and placed beside the program. CreateFile("\\.\COMn") opens the
 * tty named by the environment variable COMn (for example COM1=/tmp/unit1) and sets it raw; the
 * other calls map onto termios, FIONREAD, read and write. It works on any tty, a pty or a real
 * USB serial adapter.
 */
#include <errno.h>
#include <fcntl.h>
#include <stdint.h>
#include <stdlib.h>
#include <string.h>
#include <sys/ioctl.h>
#include <termios.h>
#include <unistd.h>

/* The same layouts as the structs declared in ComCtrlBase. */
typedef struct {
    int32_t DCBlength, BaudRate, fBitFields;
    int16_t wReserved, XonLim, XoffLim;
    uint8_t ByteSize, Parity, StopBits, XonChar, XoffChar, ErrorChar, EofChar, EvtChar;
    int16_t wReserved1;
} DCB;
typedef struct {
    int32_t ReadIntervalTimeout, ReadTotalTimeoutMultiplier, ReadTotalTimeoutConstant,
        WriteTotalTimeoutMultiplier, WriteTotalTimeoutConstant;
} COMMTIMEOUTS;
typedef struct { int32_t fBitFields, cbInQue, cbOutQue; } COMSTAT;

/* A handle is the file descriptor plus one, so it is never 0, which means "closed". */
#define FD(h) ((int)(intptr_t)(h) - 1)

static COMMTIMEOUTS timeouts;

int CreateFile(const char *name, int access, int share, void *sec, int disposition, int flags, void *tmpl)
{
    const char *port = strstr(name, "COM");
    const char *path = port ? getenv(port) : NULL;
    int fd;
    struct termios t;
    if (path == NULL || (fd = open(path, O_RDWR | O_NOCTTY)) < 0)
        return -1;
    if (tcgetattr(fd, &t) == 0) {
        cfmakeraw(&t);
        t.c_cc[VMIN] = 0;
        t.c_cc[VTIME] = 0;
        tcsetattr(fd, TCSANOW, &t);
    }
    return fd + 1;
}

int CloseHandle(intptr_t h) { return close(FD(h)) == 0; }

/* Parses "baud=9600 parity=e data=7 stop=2" into the DCB. */
int BuildCommDCB(const char *def, DCB *dcb)
{
    const char *p;
    if ((p = strstr(def, "baud=")) != NULL) dcb->BaudRate = atoi(p + 5);
    if ((p = strstr(def, "data=")) != NULL) dcb->ByteSize = (uint8_t)atoi(p + 5);
    if ((p = strstr(def, "stop=")) != NULL) dcb->StopBits = atoi(p + 5) == 2 ? 2 : 0;
    if ((p = strstr(def, "parity=")) != NULL)
        dcb->Parity = p[7] == 'o' ? 1 : p[7] == 'e' ? 2 : 0;
    return 1;
}

int SetCommState(intptr_t h, DCB *dcb)
{
    struct termios t;
    speed_t speed = dcb->BaudRate == 4800 ? B4800 : dcb->BaudRate == 19200 ? B19200 : B9600;
    if (tcgetattr(FD(h), &t) != 0)
        return 0;
    cfsetispeed(&t, speed);
    cfsetospeed(&t, speed);
    t.c_cflag &= ~(CSIZE | PARENB | PARODD | CSTOPB);
    t.c_cflag |= (dcb->ByteSize == 7 ? CS7 : CS8) | CREAD | CLOCAL;
    if (dcb->Parity != 0) t.c_cflag |= PARENB | (dcb->Parity == 1 ? PARODD : 0);
    if (dcb->StopBits == 2) t.c_cflag |= CSTOPB;
    /* A pseudo-terminal keeps no data bits or parity, and glibc then reports EINVAL; the line
     * itself still works. */
    return tcsetattr(FD(h), TCSANOW, &t) == 0 || errno == EINVAL;
}

int GetCommTimeouts(intptr_t h, COMMTIMEOUTS *t) { *t = timeouts; return 1; }
int SetCommTimeouts(intptr_t h, COMMTIMEOUTS *t) { timeouts = *t; return 1; }

/* Reports how many bytes wait to be read; no line errors are kept. */
int ClearCommError(intptr_t h, int *errors, COMSTAT *stat)
{
    int n = 0;
    if (ioctl(FD(h), FIONREAD, &n) != 0)
        n = 0;
    *errors = 0;
    stat->cbInQue = n;
    stat->cbOutQue = 0;
    return 1;
}

int ReadFile(intptr_t h, void *buf, int len, int *done, void *overlapped)
{
    ssize_t n = read(FD(h), buf, len);
    *done = n > 0 ? (int)n : 0;
    return n >= 0;
}

int WriteFile(intptr_t h, const void *buf, int len, int *done, void *overlapped)
{
    ssize_t n = write(FD(h), buf, len);
    *done = n > 0 ? (int)n : 0;
    return n >= 0;
}
