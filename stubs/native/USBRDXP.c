/* Stand-in for USBRDXP.DLL, the USB serial adapter's driver library, which can't be had here.
   CH341PtNameIsCH341 is true for the port that the environment variable NETTEMP16_PORT names
   (for example COM3); unset, no port has the adapter. */
#include <stdlib.h>
#include <string.h>
#include <strings.h>

int CH341PtNameIsCH341(const char *portName)
{
    const char *port = getenv("NETTEMP16_PORT");
    if (port == NULL || *port == '\0')
        return 0;
    if (strncmp(portName, "\\\\.\\", 4) == 0)
        portName += 4;
    return strcasecmp(portName, port) == 0;
}
