/*
 * Stands in for the Windows API functions CalteLor declares (user32 GetLastInputInfo and
 * keybd_event, shell32 ExtractIconExA) when it runs under Mono on Linux, where those DLLs do not
 * exist. Built next to CalteLor.exe by the project on non-Windows; the <dllmap> entries in
 * CalteLor.exe.config (src/app.config) send the user32/shell32 calls here.
 */
#include <stdint.h>
#include <time.h>

typedef struct {
    uint32_t cbSize;
    uint32_t dwTime;
} LASTINPUTINFO;

/* Reports the last input as "now", on the clock Mono's Environment.TickCount reads
 * (CLOCK_MONOTONIC_COARSE in milliseconds, low 32 bits), so the idle check sees no idle time. */
int GetLastInputInfo(LASTINPUTINFO *plii)
{
    struct timespec ts;
    clock_gettime(CLOCK_MONOTONIC_COARSE, &ts);
    plii->dwTime = (uint32_t)((int64_t)ts.tv_sec * 1000 + ts.tv_nsec / 1000000);
    return 1;
}

/* No keyboard to feed a key press into: does nothing. */
void keybd_event(unsigned char bVk, unsigned char bScan, unsigned char dwFlags, unsigned char dwExtraInfo)
{
}

/* Extracts no icons: returns 0 and leaves the handles untouched. */
unsigned int ExtractIconExA(const char *lpszFile, int nIconIndex, int *phiconLarge, int *phiconSmall, unsigned int nIcons)
{
    return 0;
}
