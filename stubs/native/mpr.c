/* Stands in for the Windows mpr.dll (the network browse list) on Linux; Mono loads it as libmpr.so.
 * Only the functions the program declares: WNetOpenEnumA, WNetEnumResourceA, WNetCloseEnum.
 * The browse list is the stand-in network's: $BRAVONO_NETWORK/directory, tab separated lines
 * NetBIOSDomain, DNSDomain, Computer, ... . The network's root holds one provider, "Microsoft Windows
 * Network"; the provider holds the domains; a domain holds its computers as "\\NAME".
 * NETRESOURCEA as on 64-bit Windows: four DWORDs, then four char pointers (UTF-8, as Mono's Ansi
 * strings are on Linux). Enumerated entries are copied into the caller's buffer, their strings
 * after the structures, as Windows does. */
#include <limits.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

typedef struct {
    int dwScope, dwType, dwDisplayType, dwUsage;
    char *lpLocalName, *lpRemoteName, *lpComment, *lpProvider;
} NETRESOURCEA;

#define RESOURCE_GLOBALNET 2
#define RESOURCEUSAGE_CONTAINER 2
#define RESOURCEDISPLAYTYPE_DOMAIN 1
#define RESOURCEDISPLAYTYPE_SERVER 2
#define RESOURCEDISPLAYTYPE_NETWORK 6
#define ERROR_NOT_ENOUGH_MEMORY 8
#define ERROR_BAD_NETPATH 53
#define ERROR_INVALID_HANDLE 6
#define ERROR_MORE_DATA 234
#define ERROR_NO_MORE_ITEMS 259
#define ERROR_NO_NETWORK 1222
#define MAX_ITEMS 256
#define NAME_LEN 260

static const char PROVIDER[] = "Microsoft Windows Network";

typedef struct {
    int count, next, display;
    char names[MAX_ITEMS][NAME_LEN];
} Enum;

static void add(Enum *e, const char *name)
{
    int i;
    for (i = 0; i < e->count; i++)
        if (!strcasecmp(e->names[i], name)) return;
    if (e->count < MAX_ITEMS) snprintf(e->names[e->count++], NAME_LEN, "%s", name);
}

/* domain NULL: every domain's name; otherwise the computers of that domain as \\NAME. */
static int read_directory(Enum *e, const char *domain)
{
    const char *net = getenv("BRAVONO_NETWORK");
    char path[PATH_MAX], line[1024], server[NAME_LEN + 2];
    FILE *f;
    if (!net || !*net) return ERROR_NO_NETWORK;
    snprintf(path, sizeof path, "%s/directory", net);
    if (!(f = fopen(path, "r"))) return ERROR_NO_NETWORK;
    while (fgets(line, sizeof line, f)) {
        char *dom = strtok(line, "\t\r\n"), *dns = strtok(NULL, "\t\r\n"), *pc = strtok(NULL, "\t\r\n");
        if (!dom || !dns || !pc) continue;
        if (!domain) add(e, dom);
        else if (!strcasecmp(dom, domain)) {
            snprintf(server, sizeof server, "\\\\%s", pc);
            add(e, server);
        }
    }
    fclose(f);
    return 0;
}

int WNetOpenEnumA(int dwScope, int dwType, int dwUsage, NETRESOURCEA *lpNetResource, void **lphEnum)
{
    Enum *e;
    int rc = 0;
    (void)dwScope; (void)dwType; (void)dwUsage;
    if (!(e = calloc(1, sizeof *e))) return ERROR_NOT_ENOUGH_MEMORY;
    if (!lpNetResource || !lpNetResource->lpRemoteName) {
        e->display = RESOURCEDISPLAYTYPE_NETWORK;       /* the root: its provider */
        if (!(rc = read_directory(e, NULL))) { e->count = 0; add(e, PROVIDER); }
    } else if (!strcmp(lpNetResource->lpRemoteName, PROVIDER)) {
        e->display = RESOURCEDISPLAYTYPE_DOMAIN;
        rc = read_directory(e, NULL);
    } else {
        e->display = RESOURCEDISPLAYTYPE_SERVER;
        rc = read_directory(e, lpNetResource->lpRemoteName);
        if (!rc && e->count == 0) rc = ERROR_BAD_NETPATH;  /* no such domain */
    }
    if (rc) { free(e); return rc; }
    *lphEnum = e;
    return 0;
}

int WNetEnumResourceA(void *hEnum, int *lpcCount, void *lpBuffer, int *lpBufferSize)
{
    Enum *e = hEnum;
    int want, n = 0;
    char *end;
    if (!e) return ERROR_INVALID_HANDLE;
    if (e->next >= e->count) { *lpcCount = 0; return ERROR_NO_MORE_ITEMS; }
    want = *lpcCount < 0 ? e->count : *lpcCount;          /* -1: as many as fit */
    end = (char *)lpBuffer + *lpBufferSize;
    while (n < want && e->next < e->count) {
        NETRESOURCEA *nr = (NETRESOURCEA *)lpBuffer + n;
        const char *name = e->names[e->next];
        size_t need = strlen(name) + 1 + sizeof PROVIDER;
        if ((char *)(nr + 1) + need > end) break;
        end -= need;
        memset(nr, 0, sizeof *nr);
        nr->dwScope = RESOURCE_GLOBALNET;
        nr->dwDisplayType = e->display;
        nr->dwUsage = RESOURCEUSAGE_CONTAINER;
        nr->lpRemoteName = strcpy(end, name);
        nr->lpProvider = strcpy(end + strlen(name) + 1, PROVIDER);
        n++; e->next++;
    }
    if (n == 0) { *lpBufferSize = (int)(sizeof(NETRESOURCEA) + NAME_LEN + sizeof PROVIDER); return ERROR_MORE_DATA; }
    *lpcCount = n;
    return 0;
}

int WNetCloseEnum(void *hEnum)
{
    if (!hEnum) return ERROR_INVALID_HANDLE;
    free(hEnum);
    return 0;
}
