/*
 * Stand-in for the Windows API functions (kernel32.dll and user32.dll) that the program's
 * `Declare ... Lib "kernel32"/"user32"` lines call: GetTickCount, Sleep, GetUserDefaultLCID and
 * GetLocaleInfoA (kernel32), LockWindowUpdate and GetQueueStatus (user32). Built by the build as
 * libwinapi.so beside zenlerex.exe; the <dllmap> entries in App.config send those libraries here
 * when the program runs under Mono on a non-Windows system. Same signatures as Windows.
 */
#define _GNU_SOURCE
#include <errno.h>
#include <langinfo.h>
#include <locale.h>
#include <stdint.h>
#include <stdio.h>
#include <string.h>
#include <time.h>

typedef uint32_t DWORD;
typedef uint32_t UINT;
typedef uint32_t LCID;
typedef uint32_t LCTYPE;
typedef int BOOL;
typedef void *HWND;

#define LOCALE_USER_DEFAULT 0x0400
#define LOCALE_SYSTEM_DEFAULT 0x0800
#define LOCALE_SLANGUAGE 0x0002
#define LOCALE_SDECIMAL 0x000E

#ifdef CLOCK_BOOTTIME
#define TICK_CLOCK CLOCK_BOOTTIME /* like Windows, counts time suspended too */
#else
#define TICK_CLOCK CLOCK_MONOTONIC
#endif

/* Milliseconds since the system started, wrapping at 2^32 (about 49.7 days) as on Windows. */
DWORD GetTickCount(void)
{
    struct timespec now;
    clock_gettime(TICK_CLOCK, &now);
    return (DWORD)((uint64_t)now.tv_sec * 1000u + (uint64_t)now.tv_nsec / 1000000u);
}

void Sleep(DWORD dwMilliseconds)
{
    struct timespec wait = { dwMilliseconds / 1000u, (long)(dwMilliseconds % 1000u) * 1000000L };
    while (nanosleep(&wait, &wait) == -1 && errno == EINTR) {
    }
}

/* The user's locale is the one the environment (LC_ALL, LC_*, LANG) names; it has no number on
 * Linux, so it is reported as LOCALE_USER_DEFAULT, which GetLocaleInfoA accepts. */
LCID GetUserDefaultLCID(void)
{
    return LOCALE_USER_DEFAULT;
}

/* With cchData 0 returns the size needed, counting the terminating null; otherwise copies the
 * value with its null into lpLCData and returns the characters copied, or 0 if it does not fit. */
int GetLocaleInfoA(LCID Locale, LCTYPE LCType, char *lpLCData, int cchData)
{
    locale_t locale;
    char value[256];
    int size;

    if (Locale != LOCALE_USER_DEFAULT && Locale != LOCALE_SYSTEM_DEFAULT)
        return 0;
    locale = newlocale(LC_ALL_MASK, Locale == LOCALE_USER_DEFAULT ? "" : "C", (locale_t)0);
    if (locale == (locale_t)0)
        locale = newlocale(LC_ALL_MASK, "C", (locale_t)0); /* an uninstalled locale falls back to C */
    switch (LCType) {
    case LOCALE_SDECIMAL:
        snprintf(value, sizeof value, "%s", nl_langinfo_l(RADIXCHAR, locale));
        break;
    case LOCALE_SLANGUAGE:
        if (*nl_langinfo_l(_NL_IDENTIFICATION_LANGUAGE, locale))
            snprintf(value, sizeof value, "%s (%s)", nl_langinfo_l(_NL_IDENTIFICATION_LANGUAGE, locale),
                     nl_langinfo_l(_NL_IDENTIFICATION_TERRITORY, locale));
        else
            snprintf(value, sizeof value, "%s", nl_langinfo_l(_NL_LOCALE_NAME(LC_IDENTIFICATION), locale));
        break;
    default:
        freelocale(locale);
        return 0;
    }
    freelocale(locale);
    size = (int)strlen(value) + 1;
    if (cchData == 0)
        return size;
    if (cchData < size)
        return 0;
    memcpy(lpLCData, value, size);
    return size;
}

/* Mono's Windows Forms draws its windows itself and has no update lock to take or release. */
BOOL LockWindowUpdate(HWND hWndLock)
{
    (void)hWndLock;
    return 1;
}

/* Mono keeps its message queue in managed code, out of reach here, so every kind of message asked
 * about is reported as possibly queued (high word) and newly added (low word), and the caller's
 * Application.DoEvents then handles whatever is there. */
DWORD GetQueueStatus(UINT flags)
{
    return ((flags & 0xFFFFu) << 16) | (flags & 0xFFFFu);
}
