/* Stands in for the Windows ole32.dll on Linux, for Mono's COM activation: Activator.CreateInstance
 * on a type from Type.GetTypeFromCLSID (the legacy Task Scheduler 1.0 in
 * ScheduledTasks.GetTaskInfo) calls CoCreateInstance here. No COM server runs on the stand-in
 * machines, so the object handed back is a bare IUnknown that refuses every other interface
 * (E_NOINTERFACE): casting it to the interface the caller wants throws an InvalidCastException
 * the caller catches. (Mono 6.8 aborts the whole process when CoCreateInstance itself fails or
 * this library is missing, so creation cannot be refused any earlier.) Mono looks the library up
 * as libole32.so in its own folder or on the library path (LD_LIBRARY_PATH), not beside the exe. */
#include <stdlib.h>
#include <string.h>

#define S_OK 0
#define E_NOINTERFACE ((int)0x80004002)

typedef struct unknown { const struct vtbl *v; int refs; } unknown;
struct vtbl {
    int (*QueryInterface)(unknown *, const unsigned char *, void **);
    unsigned (*AddRef)(unknown *);
    unsigned (*Release)(unknown *);
};

static const unsigned char IID_IUnknown[16] = { 0, 0, 0, 0, 0, 0, 0, 0, 0xC0, 0, 0, 0, 0, 0, 0, 0x46 };

static unsigned add_ref(unknown *u) { return ++u->refs; }

static unsigned release(unknown *u)
{
    unsigned n = --u->refs;
    if (!n) free(u);
    return n;
}

static int query_interface(unknown *u, const unsigned char *iid, void **out)
{
    if (iid && !memcmp(iid, IID_IUnknown, 16)) {
        add_ref(u);
        *out = u;
        return S_OK;
    }
    *out = NULL;
    return E_NOINTERFACE;
}

static const struct vtbl unknown_vtbl = { query_interface, add_ref, release };

int CoCreateInstance(const void *clsid, void *outer, unsigned int context, const unsigned char *iid, void **result)
{
    unknown *u = malloc(sizeof *u);
    (void)clsid; (void)outer; (void)context;
    u->v = &unknown_vtbl;
    u->refs = 1;
    if (query_interface(u, iid, result) == S_OK) {
        release(u);
        return S_OK;
    }
    free(u);
    return E_NOINTERFACE;
}
