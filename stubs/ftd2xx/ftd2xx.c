/*
 * Stand-in for FTD2XX.DLL, the FTDI D2XX driver, and for the PPV-MT10 unit behind the programmer
 * cable. It is not the vendor's driver: it holds only the calls that src/D2XX_mod.vb declares and
 * the program makes, and plays the unit from a file.
 *
 * The cable is present while the environment variable FTD2XX_UNIT is set. The unit is attached
 * (CTS high) while the file that FTD2XX_UNIT names exists. The file holds bytes 0-255 EEPROM,
 * 256-511 RAM, 512-520 the nine ident bytes, 521-530 the ten bytes that 'u' sends, 531 what a noisy
 * line adds to the ident's checksum (0 for a clean line); a shorter file reads as zero-filled.
 * Writes ('D', 'M') go back to the file.
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <unistd.h>

enum { FT_OK = 0, FT_INVALID_HANDLE = 1, FT_DEVICE_NOT_FOUND = 2, FT_IO_ERROR = 4, FT_INVALID_ARGS = 16 };
enum { EEPROM = 0, RAM = 256, IDENT = 512, USER = 521, NOISE = 531, UNIT_SIZE = 532 };

#define FT_LIST_NUMBER_ONLY 0x80000000u
#define HANDLE 0x2D2
#define PURGE_RX 1

static int opened;
static unsigned char unit[UNIT_SIZE];
static unsigned char queue[1024];
static int queued;
static unsigned address;
static int command;      /* a command byte still waiting for its argument, else 0 */
static unsigned char argument[2];
static int arguments;

static const char *unit_path(void) { return getenv("FTD2XX_UNIT"); }

static int attached(void) { return unit_path() && access(unit_path(), F_OK) == 0; }

static void load(void)
{
    FILE *f = fopen(unit_path(), "rb");
    memset(unit, 0, sizeof unit);
    if (f) {
        fread(unit, 1, sizeof unit, f);
        fclose(f);
    }
}

static void save(void)
{
    FILE *f = fopen(unit_path(), "wb");
    if (f) {
        fwrite(unit, 1, sizeof unit, f);
        fclose(f);
    }
}

static void send(unsigned char b)
{
    if (queued < (int)sizeof queue)
        queue[queued++] = b;
}

/* Sends n bytes from base + offset, the offset wrapping at 256 as the address does, and, with sum
 * set, the low byte of their sum. */
static void send_block(int base, unsigned offset, int n, int sum)
{
    unsigned total = 0;
    for (int i = 0; i < n; i++) {
        send(unit[base + ((offset + i) & 0xFF)]);
        total += unit[base + ((offset + i) & 0xFF)];
    }
    if (sum)
        send(total & 0xFF);
}

static void command_byte(unsigned char b)
{
    load();
    switch (b) {
    case 'Q': case 'A': send(0x06); break;
    case 'i': send_block(IDENT, 0, 9, 1); queue[queued - 1] += unit[NOISE]; break;
    case 'u': send_block(USER, 0, 10, 0); break;
    case 'd': send(unit[EEPROM + (address++ & 0xFF)]); break;
    case 'b': send_block(EEPROM, address, 10, 1); address += 10; break;
    case 'm': send(unit[RAM + (address & 0xFF)]); break;
    case 'a': case 'D': case 'M': case 'C': command = b; arguments = 0; break;
    default: break;  /* anything else gets no answer */
    }
}

static void argument_byte(unsigned char b)
{
    argument[arguments++] = b;
    if (command == 'a' && arguments < 2)
        return;
    load();
    switch (command) {
    case 'a': address = argument[0] | argument[1] << 8; send(argument[0]); send(argument[1]); break;
    case 'D': unit[EEPROM + (address++ & 0xFF)] = b; save(); send(b); break;
    case 'M': unit[RAM + (address & 0xFF)] = b; save(); send(b); break;
    case 'C': send(b); break;
    }
    command = 0;
}

static int check(int handle)
{
    if (!opened || handle != HANDLE)
        return FT_INVALID_HANDLE;
    return unit_path() ? FT_OK : FT_IO_ERROR;
}

int FT_ListDevices(int *count, void *unused, unsigned flags)
{
    (void)unused;
    if (flags != FT_LIST_NUMBER_ONLY)
        return FT_INVALID_ARGS;
    *count = unit_path() ? 1 : 0;
    return FT_OK;
}

int FT_Open(int device, int *handle)
{
    if (!unit_path() || device != 0)
        return FT_DEVICE_NOT_FOUND;
    opened = 1;
    *handle = HANDLE;
    return FT_OK;
}

int FT_SetBaudRate(int handle, int baud) { (void)baud; return check(handle); }

int FT_SetDataCharacteristics(int handle, unsigned char bits, unsigned char stop, unsigned char parity)
{
    (void)bits; (void)stop; (void)parity;
    return check(handle);
}

int FT_SetRts(int handle) { return check(handle); }

int FT_ClrRts(int handle) { return check(handle); }

int FT_SetTimeouts(int handle, int read, int write) { (void)read; (void)write; return check(handle); }

int FT_GetStatus(int handle, int *rx, int *tx, int *events)
{
    int status = check(handle);
    if (status == FT_OK) {
        *rx = queued;
        *tx = 0;
        *events = 0;
    }
    return status;
}

/* The caller's variable may be wider; like the driver, this writes a 32-bit value. */
int FT_GetModemStatus(int handle, unsigned *modem)
{
    int status = check(handle);
    if (status == FT_OK)
        *modem = attached() ? 0x10 : 0;
    return status;
}

int FT_Purge(int handle, int mask)
{
    int status = check(handle);
    if (status == FT_OK && (mask & PURGE_RX))
        queued = 0;
    return status;
}

int FT_Write(int handle, const unsigned char *data, int n, int *written)
{
    int status = check(handle);
    if (status != FT_OK)
        return status;
    for (int i = 0; i < n; i++) {
        if (!attached())
            command = 0;  /* a detached unit hears nothing */
        else if (command)
            argument_byte(data[i]);
        else
            command_byte(data[i]);
    }
    *written = n;
    return FT_OK;
}

/* Hands over what is queued, up to n bytes; fewer stands for the read timeout. */
int FT_Read(int handle, unsigned char *data, int n, int *got)
{
    int status = check(handle);
    if (status != FT_OK)
        return status;
    if (n > queued)
        n = queued;
    memcpy(data, queue, n);
    memmove(queue, queue + n, queued - n);
    queued -= n;
    *got = n;
    return FT_OK;
}
