/*
 * Stand-in for the FTDI D2XX driver (built as libftd2xx.so) and for the ignition unit behind the
 * adapter, so that DalveLin runs without the hardware. It exports only the functions that
 * src/D2XX_mod.vb declares and answers the commands described at the top of src/AVR_mod.vb from
 * plain memory: a 512-byte EEPROM and 256 bytes of live data.
 *
 * Settings (environment variables, read when they are needed):
 *   FTSTUB_ADAPTER   0: no adapter is plugged in (default 1)
 *   FTSTUB_UNIT      0: no unit is attached, CTS stays low (default 1)
 *   FTSTUB_DEVICE    the unit's device code (default 102, PCDI-10V; 101 is PCDI-10)
 *   FTSTUB_BOOT, FTSTUB_SOFTWARE   versions as major.minor (default 1.00)
 *   FTSTUB_DATA      data version, four decimal digits (default 0100)
 *   FTSTUB_EEPROM    file that holds the EEPROM; writes go to it, reads come from it (default:
 *                    memory only). A missing file is made, filled with zeros.
 *   FTSTUB_LIVE      live data from address 0 as hexadecimal characters, read when the adapter
 *                    opens; writes to live data are kept until it closes
 *   FTSTUB_SILENT    command letters that the unit does not answer, e.g. "W"
 *   FTSTUB_WORN      an EEPROM address whose cell keeps its old value when written
 *   FTSTUB_LOG       file that the letter of each command sent to the unit is added to
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

enum { FT_OK, FT_INVALID_HANDLE, FT_DEVICE_NOT_FOUND, FT_DEVICE_NOT_OPENED, FT_IO_ERROR };
#define EEPROM_SIZE 512

static int opened;
static unsigned char eeprom[EEPROM_SIZE], live[256], command[3], answer[70000];
static unsigned address, commandLength, answerHead, answerTail;

static int setting(const char *name, int fallback)
{
    const char *value = getenv(name);
    return value && *value ? atoi(value) : fallback;
}

static void version(const char *name, const char *format, unsigned *first, unsigned *second)
{
    const char *value = getenv(name);
    *first = 1;
    *second = 0;
    if (value && *value) sscanf(value, format, first, second);
}

static int present(void) { return opened && setting("FTSTUB_ADAPTER", 1); }

static FILE *eepromFile(void)
{
    const char *path = getenv("FTSTUB_EEPROM");
    FILE *file;
    if (!path || !*path) return NULL;
    file = fopen(path, "r+b");
    if (!file && (file = fopen(path, "w+b"))) {
        static const unsigned char zeros[EEPROM_SIZE];
        fwrite(zeros, 1, EEPROM_SIZE, file);
    }
    return file;
}

static unsigned char eepromByte(unsigned at, int write, unsigned char value)
{
    FILE *file = eepromFile();
    at %= EEPROM_SIZE;
    if (write) eeprom[at] = value;
    if (file) {
        fseek(file, at, SEEK_SET);
        if (write) fputc(value, file);
        else eeprom[at] = (unsigned char)fgetc(file);
        fclose(file);
    }
    return eeprom[at];
}

static void reply(unsigned char value) { if (answerTail < sizeof answer) answer[answerTail++] = value; }

static unsigned length(unsigned char letter)
{
    switch (letter) {
    case 'A': case 'E': return 3;
    case 'D': case 'W': return 2;
    case 'I': case 'R': case 'S': return 1;
    default: return 0;
    }
}

static void run(void)
{
    const char *silent = getenv("FTSTUB_SILENT"), *log = getenv("FTSTUB_LOG");
    unsigned char letter = command[0];
    unsigned a, b, count;
    FILE *file;
    if (log && *log && (file = fopen(log, "ab"))) { fputc(letter, file); fclose(file); }
    if (!setting("FTSTUB_UNIT", 1) || (silent && strchr(silent, letter))) return;
    switch (letter) {
    case 'I':
        reply((unsigned char)setting("FTSTUB_DEVICE", 102));
        version("FTSTUB_BOOT", "%u.%u", &a, &b); reply(a); reply(b);
        version("FTSTUB_SOFTWARE", "%u.%u", &a, &b); reply(a); reply(b);
        version("FTSTUB_DATA", "%2u%2u", &a, &b); reply(a); reply(b);
        break;
    case 'A': address = command[1] | command[2] << 8; reply('A'); break;
    case 'R': reply(live[address++ % sizeof live]); break;
    case 'D': live[address++ % sizeof live] = command[1]; reply('D'); break;
    case 'W':
        if ((int)(address % EEPROM_SIZE) != setting("FTSTUB_WORN", -1)) eepromByte(address, 1, command[1]);
        address++;
        reply('W');
        break;
    case 'E':
        for (count = command[1] | command[2] << 8; count > 0; count--) reply(eepromByte(address++, 0, 0));
        break;
    case 'S': reply('S'); break;
    }
}

int FT_Open(int device, void **handle)
{
    const char *text = getenv("FTSTUB_LIVE");
    unsigned at, value;
    if (device != 0 || !setting("FTSTUB_ADAPTER", 1)) return FT_DEVICE_NOT_FOUND;
    memset(live, 0, sizeof live);
    for (at = 0; text && at < sizeof live && sscanf(text + at * 2, "%2x", &value) == 1; at++) live[at] = value;
    opened = 1;
    answerHead = answerTail = commandLength = 0;
    *handle = &opened;
    return FT_OK;
}

int FT_Close(void *handle) { opened = 0; return FT_OK; }
int FT_SetBaudRate(void *handle, unsigned baud) { return present() ? FT_OK : FT_IO_ERROR; }
int FT_SetDataCharacteristics(void *handle, unsigned char bits, unsigned char stop, unsigned char parity) { return present() ? FT_OK : FT_IO_ERROR; }
int FT_SetTimeouts(void *handle, unsigned readTimeout, unsigned writeTimeout) { return present() ? FT_OK : FT_IO_ERROR; }

int FT_Write(void *handle, unsigned char *buffer, unsigned count, unsigned *written)
{
    unsigned i;
    if (!present()) return FT_IO_ERROR;
    for (i = 0; i < count; i++) {
        command[commandLength++] = buffer[i];
        if (commandLength == 1 && length(buffer[i]) == 0) commandLength = 0;
        else if (commandLength == length(command[0])) { run(); commandLength = 0; }
    }
    *written = count;
    return FT_OK;
}

/* Gives what the unit has answered, up to count bytes; less when it answered less, as after a timeout. */
int FT_Read(void *handle, unsigned char *buffer, unsigned count, unsigned *got)
{
    if (!present()) return FT_IO_ERROR;
    for (*got = 0; *got < count && answerHead < answerTail; (*got)++) buffer[*got] = answer[answerHead++];
    if (answerHead == answerTail) answerHead = answerTail = 0;
    return FT_OK;
}

int FT_GetModemStatus(void *handle, unsigned *status)
{
    if (!present()) return FT_IO_ERROR;
    *status = setting("FTSTUB_UNIT", 1) ? 0x10 : 0;
    return FT_OK;
}

int FT_GetStatus(void *handle, unsigned *rx, unsigned *tx, unsigned *events)
{
    if (!present()) return FT_IO_ERROR;
    *rx = answerTail - answerHead;
    *tx = *events = 0;
    return FT_OK;
}

int FT_Purge(void *handle, unsigned mask)
{
    if (!present()) return FT_IO_ERROR;
    if (mask & 1) answerHead = answerTail = 0;
    if (mask & 2) commandLength = 0;
    return FT_OK;
}
