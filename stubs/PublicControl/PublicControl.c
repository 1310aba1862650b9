/*
 * Stand-in for PublicControl.dll, the Windows DLL through which SerialPortClassLab drives the
 * serial sensor hub, and for the hub and its sensors. Built to libPublicControl.so.
 *
 * The host drives the clock (Sclk) and the data line (SDout) that both sensor lines share, and
 * reads line A back on CTS and line B on DSR (CtsDsrSDin). A device pulls its line low or lets
 * it go; a line reads high only while the host and every device on it let it go.
 *
 * Each line has, at each position 1..8, a temperature chip at bus address 1001 plus three
 * address bits (position 1 = 000 ... position 8 = 111) and a humidity sensor. The chip acks its
 * address, takes a pointer and then data bytes on a write (the first to the register's high
 * byte, the second to its low byte) and gives the register at its pointer, high byte first, on
 * a read. Registers: 0 temperature (from the input), 1 configuration, 2 upper limit, 3 lower
 * limit. A chip whose upper-limit register is negative switches its position's humidity sensor
 * onto the line. After a transmission start, command 00000011 measures temperature and
 * 00000101 humidity: the switched-on sensor pulls its line low when done, puts out the first
 * bit of its 16-bit count on the next rising clock edge and each later bit after a falling
 * edge; the host's acknowledge after the high byte takes two clocks.
 *
 * Input: the text file named by SENSOR_HUB_FILE, read again at every start condition. First
 * line: the port name to report. Then one line per sensor position present, for example
 * "A1 6500 1000 6400": line and position, the humidity sensor's temperature count and humidity
 * count, and the temperature chip's temperature register.
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

#define LINES 2
#define POSITIONS 8

static int present[LINES][POSITIONS];
static unsigned tempCount[LINES][POSITIONS], humCount[LINES][POSITIONS];
static unsigned short reg[LINES][POSITIONS][4];
static int pointer[LINES][POSITIONS];
static char portName[256];

static int scl = 1, sda = 1;
static int chipOut[LINES] = {1, 1}, sensorOut[LINES] = {1, 1};

/* temperature chips: one transfer at a time on the shared bus */
enum { BUS_IDLE, BUS_ADDRESS, BUS_WRITE, BUS_READ };
static int bus = BUS_IDLE, bits, inAck, byteValue, byteNo, position;
static int txByte[LINES];

/* humidity sensors */
enum { SENSOR_IDLE, SENSOR_COMMAND, SENSOR_DATA };
static int sensor = SENSOR_IDLE, startStage, commandBits, command, commandAck, falls, risen;
static int switchedOn[LINES];
static unsigned count[LINES];

static int loadInput(void)
{
    const char *name = getenv("SENSOR_HUB_FILE");
    FILE *f = name ? fopen(name, "r") : NULL;
    char text[256];
    if (!f)
        return 0;
    memset(present, 0, sizeof present);
    if (fgets(text, sizeof text, f)) {
        text[strcspn(text, "\r\n")] = 0;
        strcpy(portName, text);
    }
    while (fgets(text, sizeof text, f)) {
        char lineName;
        int pos;
        unsigned t, h;
        long r;
        if (sscanf(text, " %c%d %u %u %li", &lineName, &pos, &t, &h, &r) != 5 || pos < 1 || pos > POSITIONS)
            continue;
        int l = (lineName == 'B' || lineName == 'b');
        present[l][pos - 1] = 1;
        tempCount[l][pos - 1] = t;
        humCount[l][pos - 1] = h;
        reg[l][pos - 1][0] = (unsigned short)r;
    }
    fclose(f);
    return 1;
}

static void presentBit(int bit)
{
    for (int l = 0; l < LINES; l++)
        chipOut[l] = present[l][position] ? (txByte[l] >> bit) & 1 : 1;
}

static int sensorBit(int l)
{
    if (switchedOn[l] < 0)
        return 1;
    if (!risen)
        return 0;
    if (falls <= 7)
        return (count[l] >> (15 - falls)) & 1;
    if (falls >= 10 && falls <= 17)
        return (count[l] >> (17 - falls)) & 1;
    return 1;
}

static void startCondition(void)
{
    loadInput();
    bus = BUS_ADDRESS;
    bits = inAck = byteValue = 0;
    sensor = SENSOR_IDLE;
    startStage = 1;
    for (int l = 0; l < LINES; l++)
        chipOut[l] = sensorOut[l] = 1;
}

static void stopCondition(void)
{
    bus = BUS_IDLE;
    sensor = startStage == 2 ? SENSOR_COMMAND : SENSOR_IDLE;
    commandBits = command = commandAck = 0;
    startStage = 0;
    for (int l = 0; l < LINES; l++)
        chipOut[l] = sensorOut[l] = 1;
}

static void risingEdge(void)
{
    if (startStage == 1)
        startStage = 2;
    if (bus != BUS_IDLE && !inAck && bits < 8) {
        byteValue = byteValue << 1 | sda;
        bits++;
    }
    if (sensor == SENSOR_COMMAND && commandBits < 8) {
        command = command << 1 | sda;
        commandBits++;
    }
    if (sensor == SENSOR_DATA) {
        risen = 1;
        for (int l = 0; l < LINES; l++)
            sensorOut[l] = sensorBit(l);
    }
}

static void byteReceived(void)
{
    if (bus == BUS_ADDRESS) {
        if (byteValue >> 4 != 9) {
            bus = BUS_IDLE;
            return;
        }
        position = byteValue >> 1 & 7;
        bus = byteValue & 1 ? BUS_READ : BUS_WRITE;
        byteNo = 0;
    } else if (bus == BUS_WRITE) {
        for (int l = 0; l < LINES; l++) {
            if (!present[l][position])
                continue;
            int p = pointer[l][position];
            if (byteNo == 0)
                pointer[l][position] = byteValue & 3;
            else if (byteNo == 1 && p != 0)
                reg[l][position][p] = (unsigned short)(byteValue << 8);
            else if (byteNo == 2 && p != 0)
                reg[l][position][p] |= byteValue;
        }
        byteNo++;
    }
    for (int l = 0; l < LINES; l++)
        chipOut[l] = !present[l][position];
}

static void fallingEdge(void)
{
    if (startStage == 2)
        startStage = 0;
    if (bus != BUS_IDLE) {
        if (inAck) {
            inAck = bits = byteValue = 0;
            for (int l = 0; l < LINES; l++)
                chipOut[l] = 1;
            if (bus == BUS_READ) {
                for (int l = 0; l < LINES; l++) {
                    unsigned short r = reg[l][position][pointer[l][position]];
                    txByte[l] = byteNo == 0 ? r >> 8 : byteNo == 1 ? (r & 0xff) : 0xff;
                }
                presentBit(7);
                byteNo++;
            }
        } else if (bits == 8) {
            inAck = 1;
            if (bus == BUS_READ) {
                for (int l = 0; l < LINES; l++)
                    chipOut[l] = 1;
            } else {
                byteReceived();
            }
        } else if (bus == BUS_READ && bits > 0) {
            presentBit(7 - bits);
        }
    }
    if (sensor == SENSOR_COMMAND && commandBits == 8) {
        if (!commandAck) {
            if (command != 3 && command != 5) {
                sensor = SENSOR_IDLE;
                return;
            }
            commandAck = 1;
            for (int l = 0; l < LINES; l++) {
                switchedOn[l] = -1;
                for (int p = POSITIONS - 1; p >= 0; p--)
                    if (present[l][p] && (short)reg[l][p][2] < 0)
                        switchedOn[l] = p;
                sensorOut[l] = switchedOn[l] < 0;
            }
        } else {
            loadInput();
            sensor = SENSOR_DATA;
            falls = risen = 0;
            for (int l = 0; l < LINES; l++) {
                if (switchedOn[l] >= 0 && !present[l][switchedOn[l]])
                    switchedOn[l] = -1;
                if (switchedOn[l] >= 0)
                    count[l] = command == 3 ? tempCount[l][switchedOn[l]] : humCount[l][switchedOn[l]];
                sensorOut[l] = sensorBit(l);
            }
        }
    } else if (sensor == SENSOR_DATA) {
        falls++;
        for (int l = 0; l < LINES; l++)
            sensorOut[l] = sensorBit(l);
    }
}

char *InitOpenCOMPort(int comX, char icType)
{
    (void)comX;
    (void)icType;
    return strdup(loadInput() ? portName : "Couldn't find COMPort");
}

void Sclk(unsigned char level)
{
    if ((level != 0) == scl)
        return;
    scl = level != 0;
    if (scl)
        risingEdge();
    else
        fallingEdge();
}

void SDout(unsigned char level)
{
    if ((level != 0) == sda)
        return;
    sda = level != 0;
    if (scl) {
        if (sda)
            stopCondition();
        else
            startCondition();
    }
}

int CtsDsrSDin(int *cts, int *dsr)
{
    *cts = sda && chipOut[0] && sensorOut[0];
    *dsr = sda && chipOut[1] && sensorOut[1];
    return 1;
}
