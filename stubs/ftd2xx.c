/* Stand-in for FTD2XX.DLL, the FTDI D2XX driver of the USB I/O board, which is not to be had here.
 * It keeps the state of a board, eight output and eight input ports of one byte each, and answers the
 * commands that Usb_Io.vb sends; every command and every reply ends with a carriage return.
 * Settings, read from the environment at each command:
 *   USBIO_INPUTS  a text file of eight hex values, the input ports 0-7 (no file: all 0)
 *   USBIO_BOARD   O32-I32 makes it the 32-port board (default: the 64-port one, O64-I64)
 *   USBIO_ABSENT  1 makes FT_Open fail as an unplugged board does */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

enum { FT_OK = 0, FT_DEVICE_NOT_FOUND = 2 };

static unsigned char outputs[8];
static char command[64], reply[64];
static int commandLength, replyLength, replySent;

static const char *setting(const char *name)
{
    const char *value = getenv(name);
    return value ? value : "";
}

static void readInputs(unsigned char inputs[8])
{
    FILE *file = fopen(setting("USBIO_INPUTS"), "r");
    unsigned value;
    memset(inputs, 0, 8);
    for (int port = 0; file && port < 8 && fscanf(file, "%x", &value) == 1; port++)
        inputs[port] = (unsigned char)value;
    if (file)
        fclose(file);
}

static void answer(void)
{
    unsigned char inputs[8];
    unsigned port, value;
    char rest;
    int n = 0;

    readInputs(inputs);
    if (!strcmp(command, "ET") || !strcmp(command, "EC")) {
        memset(outputs, 0, sizeof outputs);
        n = sprintf(reply, "%s", command);
    } else if (sscanf(command, "EO%1x%2x%c", &port, &value, &rest) == 2 && port < 8) {
        outputs[port] = (unsigned char)value;
        n = sprintf(reply, "EO");
    } else if (sscanf(command, "EO%1x%c", &port, &rest) == 1 && port < 8) {
        n = sprintf(reply, "EO%X%02X", port, outputs[port]);
    } else if (sscanf(command, "EN%1x%1x%c", &port, &value, &rest) == 2 && port < 8 && value < 8) {
        outputs[port] |= 1 << value;
        n = sprintf(reply, "EN");
    } else if (sscanf(command, "EF%1x%1x%c", &port, &value, &rest) == 2 && port < 8 && value < 8) {
        outputs[port] &= ~(1 << value);
        n = sprintf(reply, "EF");
    } else if (sscanf(command, "EI%1x%c", &port, &rest) == 1 && port < 8) {
        n = sprintf(reply, "EI%X%02X", port, inputs[port]);
    } else if (!strcmp(command, "EB")) {
        n = sprintf(reply, "EB:");
        for (port = 0; port < 16; port++)
            n += sprintf(reply + n, "%02X", port < 8 ? inputs[port] : outputs[port - 8]);
    } else if (!strcmp(command, "EE")) {
        n = sprintf(reply, "EE:%s", strcmp(setting("USBIO_BOARD"), "O32-I32") ? "O64-I64" : "O32-I32");
    } else if (!strcmp(command, "V")) {
        n = sprintf(reply, "USB-IO stand-in 1.0");
    } else {
        return; /* an unknown command gets no reply */
    }
    reply[n++] = '\r';
    replyLength = n;
    replySent = 0;
}

int FT_Open(short deviceNumber, int *handle)
{
    if (!strcmp(setting("USBIO_ABSENT"), "1"))
        return FT_DEVICE_NOT_FOUND;
    *handle = 1;
    return FT_OK;
}

int FT_Close(int handle) { return FT_OK; }

int FT_SetTimeouts(int handle, int readTimeout, int writeTimeout) { return FT_OK; }

int FT_Purge(int handle, int mask)
{
    commandLength = replyLength = replySent = 0;
    return FT_OK;
}

int FT_Write(int handle, const char *buffer, int size, int *written)
{
    for (int i = 0; i < size; i++) {
        if (buffer[i] == '\r') {
            command[commandLength] = '\0';
            answer();
            commandLength = 0;
        } else if (commandLength < (int)sizeof command - 1) {
            command[commandLength++] = buffer[i];
        }
    }
    *written = size;
    return FT_OK;
}

/* Hands out one byte a call, and 0 bytes when nothing is pending. */
int FT_Read(int handle, char *buffer, int size, int *read)
{
    *read = 0;
    if (size > 0 && replySent < replyLength) {
        buffer[0] = reply[replySent++];
        *read = 1;
    }
    return FT_OK;
}
