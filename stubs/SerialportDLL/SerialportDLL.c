/*
 * Stands in for the Windows serial driver DLL SerialportDLL.dll, which the program calls through
 * DllImport("SerialportDLL.dll") (see src/SerialCommUtil.vb). Mono finds this library as
 * libSerialportDLL.so beside the program.
 *
 *   gcc -shared -fPIC -O2 -o libSerialportDLL.so SerialportDLL.c
 *
 * One port at a time, opened raw (no echo, no line editing, 8 bits) so every byte passes as is.
 */
#include <errno.h>
#include <fcntl.h>
#include <poll.h>
#include <string.h>
#include <termios.h>
#include <unistd.h>

#define FIRST_BYTE_WAIT_MS 200 /* how long Recvdata waits for the first byte */
#define NEXT_BYTE_WAIT_MS 20   /* and for each further byte, up to the length asked */

static int port_fd = -1;

int closeserialport(void)
{
    if (port_fd >= 0) {
        close(port_fd);
        port_fd = -1;
    }
    return 0;
}

/* The program passes "\\.\" and the port name (the Windows device prefix); the path after the
 * prefix is opened. Returns 0 on success, 1 on failure. */
int init_serialport(const char *port)
{
    struct termios tio;
    const char *path = port;

    if (path == NULL)
        return 1;
    if (strncmp(path, "\\\\.\\", 4) == 0)
        path += 4;
    closeserialport();
    port_fd = open(path, O_RDWR | O_NOCTTY | O_NONBLOCK);
    if (port_fd < 0)
        return 1;
    if (tcgetattr(port_fd, &tio) == 0) {
        cfmakeraw(&tio);
        tio.c_cflag |= CLOCAL | CREAD;
        tio.c_cc[VMIN] = 0;
        tio.c_cc[VTIME] = 0;
        tcsetattr(port_fd, TCSANOW, &tio);
    }
    /* Reads wait in poll, writes are blocking. */
    fcntl(port_fd, F_SETFL, fcntl(port_fd, F_GETFL) & ~O_NONBLOCK);
    tcflush(port_fd, TCIOFLUSH);
    return 0;
}

/* Writes all bytes; returns how many were written. */
int senddata(const unsigned char *data, int length)
{
    int done = 0;

    if (port_fd < 0 || data == NULL)
        return 0;
    while (done < length) {
        ssize_t n = write(port_fd, data + done, (size_t)(length - done));
        if (n < 0) {
            if (errno == EINTR)
                continue;
            break;
        }
        done += (int)n;
    }
    tcdrain(port_fd);
    return done;
}

/* Waits up to FIRST_BYTE_WAIT_MS for input, then reads up to length bytes, waiting briefly for
 * each further byte. Returns the count, 0 when nothing came or the port is not open. */
int Recvdata(unsigned char *buffer, unsigned int length)
{
    unsigned int got = 0;
    int wait_ms = FIRST_BYTE_WAIT_MS;

    if (port_fd < 0 || buffer == NULL)
        return 0;
    while (got < length) {
        struct pollfd p = { port_fd, POLLIN, 0 };
        int r = poll(&p, 1, wait_ms);
        if (r < 0 && errno == EINTR)
            continue;
        if (r <= 0 || !(p.revents & POLLIN))
            break;
        ssize_t n = read(port_fd, buffer + got, length - got);
        if (n < 0 && errno == EINTR)
            continue;
        if (n <= 0)
            break;
        got += (unsigned int)n;
        wait_ms = NEXT_BYTE_WAIT_MS;
    }
    return (int)got;
}
