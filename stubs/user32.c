/* Stand-in for Windows' user32 and advapi32 (stubs/setup links libadvapi32.so to this library):
   the functions that EasyOP declares, with Windows' types. Like Windows, ExitWindowsEx fails until
   AdjustTokenPrivileges enables the shutdown privilege. Each user32 call is recorded as one line in
   the file that EASYOP_STUB_LOG names, or on standard error. */
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

#define SE_SHUTDOWN_PRIVILEGE 19
#define SE_PRIVILEGE_ENABLED 2

static int shutdown_privilege_enabled;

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

void keybd_event(uint8_t bVk, uint8_t bScan, uint32_t dwFlags, uintptr_t dwExtraInfo)
{
    FILE *record = open_record();
    fprintf(record, "keybd_event 0x%02X %s\n", bVk, (dwFlags & 2) ? "up" : "down");
    close_record(record);
}

int32_t ExitWindowsEx(int32_t uFlags, int32_t dwReserved)
{
    FILE *record = open_record();
    fprintf(record, "ExitWindowsEx %d %d%s\n", uFlags, dwReserved,
            shutdown_privilege_enabled ? "" : " failed: shutdown privilege not enabled");
    close_record(record);
    return shutdown_privilege_enabled;
}

int32_t OpenProcessToken(void *ProcessHandle, uint32_t DesiredAccess, void **TokenHandle)
{
    *TokenHandle = ProcessHandle;
    return 1;
}

int32_t LookupPrivilegeValueA(const char *lpSystemName, const char *lpName, int64_t *lpLuid)
{
    if (strcmp(lpName, "SeShutdownPrivilege") != 0)
        return 0;
    *lpLuid = SE_SHUTDOWN_PRIVILEGE;
    return 1;
}

/* NewState is TOKEN_PRIVILEGES: a count, then per privilege a 64-bit LUID and its attributes, packed
   to 4 bytes. */
int32_t AdjustTokenPrivileges(void *TokenHandle, int32_t DisableAllPrivileges, const uint32_t *NewState,
                              uint32_t BufferLength, void *PreviousState, uint32_t *ReturnLength)
{
    for (uint32_t i = 0; i < NewState[0]; i++) {
        int64_t luid;
        memcpy(&luid, &NewState[1 + 3 * i], sizeof luid);
        if (luid == SE_SHUTDOWN_PRIVILEGE)
            shutdown_privilege_enabled = (NewState[3 + 3 * i] & SE_PRIVILEGE_ENABLED) != 0;
    }
    return 1;
}
