/* Stands in for the Windows user32.dll on Linux (Mono loads it as libuser32.so through the exe
 * config's dllmap). Only the functions the program declares:
 *   SystemParametersInfo(SPI_SETDESKWALLPAPER) sets the wallpaper of the stand-in desktop: it
 *     writes the full path of the given file, one line, to $BRAVONO_NETWORK/<local PC>/desktop
 *     (stubs/network/local names the local PC), where a user or a test reads which file the
 *     desktop shows. An empty path removes the wallpaper; a file that cannot be found fails.
 *   GetSystemMetrics(SM_REMOTESESSION) is 0: the stand-in desktop is the console session.
 * Strings arrive as UTF-8 (Mono's Declare Auto on Linux), so the A entry names are exported. */
#include <limits.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

#define SPI_SETDESKWALLPAPER 20

static int desktop_file(char *out, size_t size)
{
    const char *net = getenv("BRAVONO_NETWORK");
    char path[PATH_MAX], pc[256] = "";
    FILE *f;
    if (!net || !*net) return 0;          /* no stand-in network: as if it were unreachable */
    snprintf(path, sizeof path, "%s/local", net);
    if (!(f = fopen(path, "r"))) return 0;
    if (!fgets(pc, sizeof pc, f)) pc[0] = 0;
    fclose(f);
    pc[strcspn(pc, "\r\n")] = 0;
    if (!pc[0]) return 0;
    snprintf(out, size, "%s/%s/desktop", net, pc);
    return 1;
}

int SystemParametersInfoA(unsigned int uiAction, unsigned int uiParam, void *pvParam, unsigned int fWinIni)
{
    char desktop[PATH_MAX], full[PATH_MAX] = "";
    const char *file = pvParam;
    FILE *f;
    (void)uiParam; (void)fWinIni;
    if (uiAction != SPI_SETDESKWALLPAPER) return 0;
    if (file && *file && !realpath(file, full)) return 0;
    if (!desktop_file(desktop, sizeof desktop) || !(f = fopen(desktop, "w"))) return 0;
    fprintf(f, "%s\n", full);
    fclose(f);
    return 1;
}

int GetSystemMetrics(int nIndex)
{
    (void)nIndex;
    return 0;
}
