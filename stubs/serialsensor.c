/*
 * Stand-in for the sensor on an RS-232 port (a stub, not the device): serves the sensor of
 * sensor.c on a pseudo-terminal and links the terminal where Mono's port list finds it.
 *
 *   serialsensor LINK DISTANCE CELSIUS [MODEL [silent]]
 *
 * LINK is the path to create (such as /dev/ttyUSB0), DISTANCE the distance in counts (one count
 * is one millimetre), CELSIUS the temperature, MODEL the model number (0 by default). With
 * "silent" it reads the commands and answers none, as a port with nothing behind it.
 */
#define _DEFAULT_SOURCE
#define _XOPEN_SOURCE 600
#include "sensor.h"
#include <fcntl.h>
#include <signal.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <termios.h>
#include <unistd.h>

static const char *link_path;

static void finish(int sig)
{
    (void)sig;
    unlink(link_path);
    _exit(0);
}

int main(int argc, char **argv)
{
    if (argc < 4) {
        fprintf(stderr, "usage: %s LINK DISTANCE CELSIUS [MODEL [silent]]\n", argv[0]);
        return 2;
    }
    link_path = argv[1];
    int silent = argc > 5 && strcmp(argv[5], "silent") == 0;
    sensor_init(atoi(argv[2]), atoi(argv[3]), argc > 4 ? atoi(argv[4]) : 0);

    int master = posix_openpt(O_RDWR | O_NOCTTY);
    if (master < 0 || grantpt(master) || unlockpt(master)) {
        perror("pty");
        return 1;
    }
    struct termios raw;
    tcgetattr(master, &raw);
    cfmakeraw(&raw);
    tcsetattr(master, TCSANOW, &raw);
    /* Holding the terminal's own side open keeps reads from failing while no program has it. */
    int slave = open(ptsname(master), O_RDWR | O_NOCTTY);
    unlink(link_path);
    if (slave < 0 || symlink(ptsname(master), link_path)) {
        perror(link_path);
        return 1;
    }
    signal(SIGTERM, finish);
    signal(SIGINT, finish);
    printf("%s -> %s\n", link_path, ptsname(master));
    fflush(stdout);

    uint8_t frame[6], reply[7 * 32];
    int have = 0;
    for (;;) {
        uint8_t b;
        if (read(master, &b, 1) != 1)
            continue;
        if (have == 0 && b != 170)
            continue;
        frame[have++] = b;
        if (have < 6)
            continue;
        have = 0;
        int n = silent ? 0 : sensor_command(frame, reply);
        if (n > 0 && write(master, reply, n) != n)
            perror("write");
    }
}
