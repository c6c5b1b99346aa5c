/* Stand-in for PublicControl.dll, the library that drives the USB serial adapter's lines, and for
   the sensors that hang on them, none of which can be had here.
   Two I2C buses share the clock (Sclk) and the master's data line (SDout); group A's data line
   reads back as CTS and group B's as DSR (CtsDsrSDin), low where the master or a sensor pulls it
   low. Each bus holds eight temperature sensors at 7-bit addresses 1001xxx, xxx being the channel
   less one. A present sensor acknowledges a read of its address, then shifts out its 16-bit
   temperature register MSB first, a bit a clock, with the master's acknowledge slot after each
   byte. The register holds the temperature in 1/16 degC as 12-bit two's complement in its top
   12 bits. An absent sensor answers nothing and leaves its line high.
   The sixteen temperatures are read at each start condition from the text file that the
   environment variable NETTEMP16_SENSORS names: sixteen lines, A00 to A07 then B00 to B07, each
   a value in degC or "--" for an absent sensor. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

enum { IDLE, ADDRESS, ACKNOWLEDGE, DATA };

static int opened;
static int scl = 1, sda = 1;
static int state = IDLE, bits, address, slot;
static int present[2][8];
static unsigned short reg[2][8];
static int released[2] = {1, 1};

static void load_sensors(void)
{
    const char *path = getenv("NETTEMP16_SENSORS");
    FILE *f = path ? fopen(path, "r") : NULL;
    char line[64];
    memset(present, 0, sizeof present);
    for (int i = 0; f != NULL && i < 16 && fgets(line, sizeof line, f) != NULL; i++) {
        char *end;
        double t = strtod(line, &end);
        if (end == line)
            continue;
        int count = (int)(t * 16 + (t < 0 ? -0.5 : 0.5));
        present[i / 8][i % 8] = 1;
        reg[i / 8][i % 8] = (unsigned short)((count & 0xFFF) << 4);
    }
    if (f != NULL)
        fclose(f);
}

/* What each bus's sensor puts on its line for the clock slot that follows. */
static void drive(void)
{
    int channel = (address >> 1) & 7;
    for (int b = 0; b < 2; b++) {
        int bit = 1;
        if (present[b][channel]) {
            if (state == ACKNOWLEDGE)
                bit = 0;
            else if (state == DATA && slot < 8)
                bit = (reg[b][channel] >> (15 - slot)) & 1;
            else if (state == DATA && slot >= 9 && slot < 17)
                bit = (reg[b][channel] >> (16 - slot)) & 1;
        }
        released[b] = bit;
    }
}

char *InitOpenCOMPort(int comX, char icType)
{
    const char *port = getenv("NETTEMP16_PORT");
    char name[16];
    snprintf(name, sizeof name, "COM%d", comX);
    opened = port != NULL && strcasecmp(port, name) == 0;
    if (opened)
        return strdup("");
    char *why = malloc(64);
    snprintf(why, 64, "%s: no adapter on this port", name);
    return why;
}

void Sclk(unsigned char level)
{
    level = level ? 1 : 0;
    if (level == scl)
        return;
    scl = level;
    if (scl) {
        if (state == ADDRESS) {
            address = (address << 1) | sda;
            bits++;
        }
        return;
    }
    if (state == ADDRESS && bits == 8)
        state = ((address >> 4) == 9 && (address & 1)) ? ACKNOWLEDGE : IDLE;
    else if (state == ACKNOWLEDGE) {
        state = DATA;
        slot = 0;
    } else if (state == DATA)
        slot++;
    drive();
}

void SDout(unsigned char level)
{
    level = level ? 1 : 0;
    if (level == sda)
        return;
    sda = level;
    if (!scl)
        return;
    if (!sda) {
        load_sensors();
        state = ADDRESS;
        bits = 0;
        address = 0;
    } else {
        state = IDLE;
    }
    drive();
}

int CtsDsrSDin(int *cts, int *dsr)
{
    *cts = !opened || (sda && released[0]);
    *dsr = !opened || (sda && released[1]);
    return opened;
}
