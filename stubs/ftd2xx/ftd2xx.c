/*
 * STAND-IN for the FTDI D2XX driver (libftd2xx.so) and the ignition unit on its far side, which
 * cannot be had here. It exports only the FT_* calls that src/usb_mod.vb makes and plays the unit
 * from the text file named by the environment variable FTD2XX_DEVICE:
 *
 *   version D22 1.0 2.1 0102
 *   ram 00 10 7D 00 ...        hex bytes from address 0 (the live values)
 *   eeprom 01 02 7D 00 ...     hex bytes from EEPROM byte 0 (address 256)
 *
 * Bytes not listed are 0. The file is read at every command, so an edit shows at once, and a
 * "W" writes the eeprom line back. No file means no unit: FT_Open fails and commands get no
 * answer. Build: gcc -shared -fPIC -o libftd2xx.so ftd2xx.c
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

#define FT_OK 0
#define FT_INVALID_HANDLE 1
#define FT_DEVICE_NOT_FOUND 2
#define FT_PURGE_RX 1
#define FT_PURGE_TX 2
#define RAM_SIZE 256
#define EEPROM_SIZE 2048

typedef unsigned int FT_STATUS;

static struct {
    int open;
    unsigned address;
    char command[8];            /* the bytes of a command not yet complete */
    size_t command_length;
    char answer[256];           /* the answer not yet read */
    size_t answer_length;
} unit;

/* The device file as read for one command. */
typedef struct {
    char version[128];
    unsigned char ram[RAM_SIZE];
    unsigned char eeprom[EEPROM_SIZE];
    size_t eeprom_length;
    char *other_lines;          /* lines kept as they are when the file is written back */
} device;

static size_t read_bytes(const char *text, unsigned char *bytes, size_t size)
{
    size_t n = 0;
    char *end;
    while (n < size) {
        unsigned long value = strtoul(text, &end, 16);
        if (end == text)
            break;
        bytes[n++] = (unsigned char)value;
        text = end;
    }
    return n;
}

/* The device file opened in mode, or NULL when there is none (no unit). */
static FILE *device_file(const char *mode)
{
    const char *path = getenv("FTD2XX_DEVICE");
    return path ? fopen(path, mode) : NULL;
}

/* Reads the device file; returns 0 when there is none. */
static int load(device *d)
{
    FILE *f = device_file("r");
    char line[8192];
    size_t other = 0;
    if (!f)
        return 0;
    memset(d, 0, sizeof *d);
    d->other_lines = calloc(1, 1);
    while (fgets(line, sizeof line, f)) {
        if (strncmp(line, "version ", 8) == 0) {
            snprintf(d->version, sizeof d->version, "%s", line + 8);
            d->version[strcspn(d->version, "\r\n")] = 0;
        } else if (strncmp(line, "ram ", 4) == 0) {
            read_bytes(line + 4, d->ram, RAM_SIZE);
        } else if (strncmp(line, "eeprom ", 7) == 0) {
            d->eeprom_length = read_bytes(line + 7, d->eeprom, EEPROM_SIZE);
            continue;
        }
        d->other_lines = realloc(d->other_lines, other + strlen(line) + 2);
        strcpy(d->other_lines + other, line);
        other += strlen(line);
        if (other && d->other_lines[other - 1] != '\n')
            strcpy(d->other_lines + other++, "\n");
    }
    fclose(f);
    return 1;
}

static void save(const device *d)
{
    FILE *f = device_file("w");
    size_t i;
    if (!f)
        return;
    fputs(d->other_lines, f);
    fputs("eeprom", f);
    for (i = 0; i < d->eeprom_length; i++)
        fprintf(f, " %02X", d->eeprom[i]);
    fputs("\n", f);
    fclose(f);
}

static void answer(const char *text)
{
    size_t n = strlen(text);
    if (unit.answer_length + n <= sizeof unit.answer) {
        memcpy(unit.answer + unit.answer_length, text, n);
        unit.answer_length += n;
    }
}

static unsigned char *byte_at(device *d, unsigned address)
{
    if (address < RAM_SIZE)
        return &d->ram[address];
    if (address < RAM_SIZE + EEPROM_SIZE)
        return &d->eeprom[address - RAM_SIZE];
    return NULL;
}

/* Carries out one complete command; the unit answers only while its file is there. */
static void execute(const char *command)
{
    device d;
    char text[16];
    unsigned char *byte;
    if (!load(&d))
        return;
    switch (command[0]) {
    case 'A':
        unit.address = (unsigned)strtoul(command + 1, NULL, 16);
        answer("K");
        break;
    case 'R':
        byte = byte_at(&d, unit.address++);
        snprintf(text, sizeof text, "%02X", byte ? *byte : 0);
        answer(text);
        break;
    case 'W':
        if (unit.address >= RAM_SIZE && (byte = byte_at(&d, unit.address))) {
            *byte = (unsigned char)strtoul(command + 1, NULL, 16);
            if (d.eeprom_length < unit.address - RAM_SIZE + 1)
                d.eeprom_length = unit.address - RAM_SIZE + 1;
            save(&d);
        }
        unit.address++;
        answer("K");
        break;
    case 'V':
        answer(d.version);
        answer("\r");
        break;
    }
    free(d.other_lines);
}

static size_t command_size(char c)
{
    return c == 'A' ? 5 : c == 'W' ? 3 : 1;
}

static int valid(void *handle)
{
    return handle == &unit && unit.open;
}

FT_STATUS FT_Open(int device_number, void **handle)
{
    FILE *f = device_number == 0 ? device_file("r") : NULL;
    if (!f)
        return FT_DEVICE_NOT_FOUND;
    fclose(f);
    memset(&unit, 0, sizeof unit);
    unit.open = 1;
    *handle = &unit;
    return FT_OK;
}

FT_STATUS FT_Close(void *handle)
{
    if (!valid(handle))
        return FT_INVALID_HANDLE;
    unit.open = 0;
    return FT_OK;
}

FT_STATUS FT_SetTimeouts(void *handle, unsigned read_timeout, unsigned write_timeout)
{
    (void)read_timeout;
    (void)write_timeout;
    return valid(handle) ? FT_OK : FT_INVALID_HANDLE;
}

FT_STATUS FT_Purge(void *handle, unsigned mask)
{
    if (!valid(handle))
        return FT_INVALID_HANDLE;
    if (mask & FT_PURGE_RX)
        unit.answer_length = 0;
    if (mask & FT_PURGE_TX)
        unit.command_length = 0;
    return FT_OK;
}

FT_STATUS FT_Write(void *handle, const char *buffer, unsigned size, unsigned *written)
{
    unsigned i;
    if (!valid(handle))
        return FT_INVALID_HANDLE;
    for (i = 0; i < size; i++) {
        if (unit.command_length == 0 && !memchr("ARWV", buffer[i], 4))
            continue;           /* not the start of a command */
        unit.command[unit.command_length++] = buffer[i];
        if (unit.command_length == command_size(unit.command[0])) {
            unit.command[unit.command_length] = 0;
            execute(unit.command);
            unit.command_length = 0;
        }
    }
    *written = size;
    return FT_OK;
}

FT_STATUS FT_Read(void *handle, char *buffer, unsigned size, unsigned *returned)
{
    unsigned n;
    if (!valid(handle))
        return FT_INVALID_HANDLE;
    n = size < unit.answer_length ? size : (unsigned)unit.answer_length;
    memcpy(buffer, unit.answer, n);
    memmove(unit.answer, unit.answer + n, unit.answer_length - n);
    unit.answer_length -= n;
    *returned = n;
    return FT_OK;
}
