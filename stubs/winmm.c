/* Stand-in for winmm.dll, the Windows multimedia API, which Linux does not have.
   It holds only the one function that Form1 calls, mciSendStringA, and stands in
   for the CD drive: it takes the MCI commands "set cdaudio door open" and
   "set cdaudio door closed" (in any case), keeps the tray's state and prints it
   on standard error. With WINMM_NO_CDAUDIO set in the environment it stands in
   for a machine with no CD drive and refuses every cdaudio command.
   Build: gcc -shared -fPIC -o stubs/libwinmm.so stubs/winmm.c */
#include <stdio.h>
#include <stdlib.h>
#include <strings.h>

#define MCIERR_UNRECOGNIZED_KEYWORD 259
#define MCIERR_UNRECOGNIZED_COMMAND 261
#define MCIERR_INVALID_DEVICE_NAME 263

static int door_open;

int mciSendStringA(const char *command, char *returnString, int returnLength, int hwndCallback)
{
    char verb[16], device[16], item[16], value[16], rest[2];
    int n = sscanf(command, "%15s %15s %15s %15s %1s", verb, device, item, value, rest);

    if (n < 1 || strcasecmp(verb, "set") != 0)
        return MCIERR_UNRECOGNIZED_COMMAND;
    if (n < 2 || strcasecmp(device, "cdaudio") != 0 || getenv("WINMM_NO_CDAUDIO"))
        return MCIERR_INVALID_DEVICE_NAME;
    if (n != 4 || strcasecmp(item, "door") != 0)
        return MCIERR_UNRECOGNIZED_KEYWORD;
    if (strcasecmp(value, "open") == 0)
        door_open = 1;
    else if (strcasecmp(value, "closed") == 0)
        door_open = 0;
    else
        return MCIERR_UNRECOGNIZED_KEYWORD;
    fprintf(stderr, "winmm stand-in: cdaudio door %s\n", door_open ? "open" : "closed");
    return 0;
}
