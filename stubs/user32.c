/* Stand-in for Windows' user32: the two functions that EasyOP declares, with the types that its
   Declare lines pass (VB's Long is 64 bits). Each call is recorded as one line in the file that
   EASYOP_STUB_LOG names, or on standard error. */
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>

static FILE *open_record(void)
{
    const char *path = getenv("EASYOP_STUB_LOG");
    FILE *record = path ? fopen(path, "a") : NULL;
    return record ? record : stderr;
}

static void close_record(FILE *record)
{
    if (record == stderr)
        fflush(record);
    else
        fclose(record);
}

void keybd_event(uint8_t bVk, uint8_t bScan, int64_t dwFlags, int64_t dwExtraInfo)
{
    FILE *record = open_record();
    fprintf(record, "keybd_event 0x%02X %s\n", bVk, (dwFlags & 2) ? "up" : "down");
    close_record(record);
}

int64_t ExitWindowsEx(int64_t uFlags, int64_t dwReserved)
{
    FILE *record = open_record();
    fprintf(record, "ExitWindowsEx %lld %lld\n", (long long)uFlags, (long long)dwReserved);
    close_record(record);
    return 1;
}
