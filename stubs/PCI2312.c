/* A stand-in for the card maker's native driver library "PCI2312" (a Windows DLL for a PCI card with
 * 16 isolated digital inputs and 16 relay outputs), which cannot be had here. It is no driver: it has
 * one card, logical ID 0, present when the environment variable PCI2312_CARD names a file that exists.
 * That card file's first line holds the inputs DI0 to DI15 as 16 characters '0'/'1'; its second line
 * is written with the outputs DO0 to DO15 the same way. Only the four functions the program calls. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

#define CHANNELS 16
#define HANDLE 1

static int opened;

static int is_open(int hDevice)
{
    return opened && hDevice == HANDLE;
}

/* Opens the card file in the given mode; NULL when PCI2312_CARD names none or it can't be opened. */
static FILE *open_card(const char *mode)
{
    const char *path = getenv("PCI2312_CARD");
    return path == NULL ? NULL : fopen(path, mode);
}

/* Reads the card file's first line (the inputs) into line, without its line end; 0 when it can't. */
static int read_inputs(char *line, size_t size)
{
    FILE *card = open_card("r");
    if (card == NULL)
        return 0;
    if (fgets(line, (int)size, card) == NULL)
        line[0] = '\0';
    line[strcspn(line, "\r\n")] = '\0';
    fclose(card);
    return 1;
}

int PCI2312_CreateDevice(int DeviceID)
{
    FILE *card;
    if (DeviceID != 0 || (card = open_card("r")) == NULL)
        return -1;
    fclose(card);
    opened = 1;
    return HANDLE;
}

int PCI2312_ReleaseDevice(int hDevice)
{
    if (!is_open(hDevice))
        return 0;
    opened = 0;
    return 1;
}

int PCI2312_GetDeviceDI(int hDevice, unsigned char *bDISts)
{
    char line[256];
    size_t n, length;
    if (!is_open(hDevice) || !read_inputs(line, sizeof line))
        return 0;
    length = strlen(line);
    for (n = 0; n < CHANNELS; n++)
        bDISts[n] = n < length && line[n] == '1';
    return 1;
}

int PCI2312_SetDeviceDO(int hDevice, unsigned char *bDOSts)
{
    char line[256];
    FILE *card;
    size_t n;
    if (!is_open(hDevice) || !read_inputs(line, sizeof line) || (card = open_card("w")) == NULL)
        return 0;
    fprintf(card, "%s\n", line);
    for (n = 0; n < CHANNELS; n++)
        fputc(bDOSts[n] == 1 ? '1' : '0', card);
    fputc('\n', card);
    return fclose(card) == 0;
}
