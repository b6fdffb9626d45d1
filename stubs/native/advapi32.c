/* Stands in for the Windows advapi32.dll on Linux: the registry, SID, account and privilege
 * functions the program declares (Mono loads it as libAdvapi32.so for Lib "Advapi32" and as
 * libadvapi32.so, the same file, for Lib "advapi32.dll", so handles and loaded hives are shared).
 *
 * The registry of each stand-in PC is the regedit export $BRAVONO_NETWORK/<PC>/registry.reg
 * (UTF-8 text, "Windows Registry Editor Version 5.00" or REGEDIT4), read once per process and kept
 * in memory, so a RegSetValueEx is seen by every later read. Its keys are written under
 * HKEY_LOCAL_MACHINE and HKEY_USERS; as on Windows, HKEY_CLASSES_ROOT is HKLM\SOFTWARE\Classes,
 * HKEY_CURRENT_CONFIG is HKLM\SYSTEM\CurrentControlSet\Hardware Profiles\Current and
 * HKEY_CURRENT_USER is the HKEY_USERS\<SID> of the logged-on user (the one with a
 * "Volatile Environment" key). The predefined handles (sign-extended on 64-bit) are the local PC,
 * named by $BRAVONO_NETWORK/local. RegConnectRegistry("\\NAME") opens the PC that
 * $BRAVONO_NETWORK/hosts lists under that name or address (ERROR_BAD_NETPATH when it lists none,
 * ERROR_ACCESS_DENIED when the PC's folder holds a file "refuse"); "", "." and this machine's
 * name are the local PC. On a PC whose registry has HKLM\SOFTWARE\Wow6432Node (64-bit Windows)
 * KEY_WOW64_32KEY opens HKLM\SOFTWARE\... in Wow6432Node; elsewhere the view flags do nothing.
 * RegLoadKey mounts a user's hive: the file is the PC's own path (C:\Users\x\NTUSER.DAT is
 * $BRAVONO_NETWORK/<PC>/files/C/Users/x/NTUSER.DAT), itself such an export with its keys written
 * under [HKEY_CURRENT_USER\...]; RegUnLoadKey unmounts it.
 *
 * Accounts: $BRAVONO_NETWORK/<PC>/accounts holds the PC's local users and $BRAVONO_NETWORK/accounts
 * the domain's users (tab separated: Name, SID, FullName, Description, UserFlags). A PC knows its
 * domain by the value CachePrimaryDomain of HKLM\SOFTWARE\Microsoft\Windows NT\CurrentVersion\
 * Winlogon. The local PC's accounts carry this machine's name, as Windows names the local computer.
 * The privilege functions grant what is asked. Strings are UTF-8 (Declare Auto on Mono/Linux);
 * memory the caller frees with Marshal.FreeHGlobal is malloc'ed. */
#include <ctype.h>
#include <errno.h>
#include <limits.h>
#include <pthread.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <sys/stat.h>
#include <unistd.h>

#define ERROR_FILE_NOT_FOUND 2
#define ERROR_ACCESS_DENIED 5
#define ERROR_BAD_NETPATH 53
#define ERROR_INVALID_PARAMETER 87
#define ERROR_INSUFFICIENT_BUFFER 122
#define ERROR_ALREADY_EXISTS 183
#define ERROR_MORE_DATA 234
#define ERROR_NO_MORE_ITEMS 259
#define ERROR_NO_SUCH_PRIVILEGE 1313
#define ERROR_NONE_MAPPED 1332
#define ERROR_INVALID_SID 1337
#define KEY_WOW64_32KEY 0x200

typedef struct val { char *name; int type, len; unsigned char *data; struct val *next; } val;
typedef struct key { char *name; int hive; struct key *kids, *next; val *vals; struct key *parent; } key;
typedef struct pc { char dir[64], cname[64]; key *root; int wow; struct pc *next; } pc;
typedef struct { pc *p; key *k; } hnd;

static pthread_mutex_t mx = PTHREAD_MUTEX_INITIALIZER;
static pc *pcs;
#define LOCKED(call) do { int r_; pthread_mutex_lock(&mx); r_ = (call); pthread_mutex_unlock(&mx); return r_; } while (0)

/* ---- the tree ---- */
static key *child(key *k, const char *name, size_t n, int create)
{
    key *c, **end = &k->kids;
    for (c = k->kids; c; end = &c->next, c = c->next)
        if (strlen(c->name) == n && !strncasecmp(c->name, name, n)) return c;
    if (!create) return NULL;
    c = calloc(1, sizeof *c);
    c->name = strndup(name, n);
    c->parent = k;
    return *end = c;
}

static key *walk(key *k, const char *path, int create)
{
    while (k && path && *path) {
        size_t n = strcspn(path, "\\");
        if (n) k = child(k, path, n, create);
        path += n;
        if (*path) path++;
    }
    return k;
}

static int fullpath(key *k, char *out, size_t size)
{
    size_t n = 0;
    if (k->parent && k->parent->parent) {
        n = fullpath(k->parent, out, size);
        if (n + 1 < size) out[n++] = '\\';
    }
    return n + snprintf(out + n, n < size ? size - n : 0, "%s", k->name);
}

static val *findval(key *k, const char *name)
{
    val *v;
    for (v = k->vals; v; v = v->next) if (!strcasecmp(v->name, name)) return v;
    return NULL;
}

static void setval(key *k, const char *name, int type, const void *data, int len)
{
    val *v = findval(k, name), **end = &k->vals;
    if (!v) {
        while (*end) end = &(*end)->next;
        v = *end = calloc(1, sizeof *v);
        v->name = strdup(name);
    }
    free(v->data);
    v->type = type;
    v->len = len;
    v->data = malloc(len ? len : 1);
    if (len) memcpy(v->data, data, len);
}

static void delval(key *k, const char *name)
{
    val **p;
    for (p = &k->vals; *p; p = &(*p)->next)
        if (!strcasecmp((*p)->name, name)) { *p = (*p)->next; return; }
}

/* ---- reading a .reg export ---- */
static int u16to8(const unsigned char *in, int n, unsigned char *out)
{
    int i, o = 0;
    for (i = 0; i + 1 < n; i += 2) {
        unsigned c = in[i] | in[i + 1] << 8;
        if (c >= 0xD800 && c < 0xDC00 && i + 3 < n) {
            c = 0x10000 + ((c - 0xD800) << 10) + ((in[i + 2] | in[i + 3] << 8) - 0xDC00);
            i += 2;
        }
        if (c < 0x80) out[o++] = c;
        else if (c < 0x800) { out[o++] = 0xC0 | c >> 6; out[o++] = 0x80 | (c & 63); }
        else if (c < 0x10000) { out[o++] = 0xE0 | c >> 12; out[o++] = 0x80 | (c >> 6 & 63); out[o++] = 0x80 | (c & 63); }
        else { out[o++] = 0xF0 | c >> 18; out[o++] = 0x80 | (c >> 12 & 63); out[o++] = 0x80 | (c >> 6 & 63); out[o++] = 0x80 | (c & 63); }
    }
    return o;
}

/* a quoted .reg string (p after the opening quote) without its escapes; p moves past the closing quote */
static char *unquote(char **p)
{
    char *s = *p, *out = malloc(strlen(s) + 1), *o = out;
    for (; *s && *s != '"'; s++) {
        if (*s == '\\' && s[1]) s++;
        *o++ = *s;
    }
    *o = 0;
    *p = *s ? s + 1 : s;
    return out;
}

static void parse_value(key *k, char *line, int unicode)
{
    char *p = line, *name;
    unsigned char *buf;
    int type, n = 0;
    if (*p == '@') { name = strdup(""); p++; }
    else { p++; name = unquote(&p); }
    while (*p == ' ') p++;
    if (*p++ != '=') { free(name); return; }
    buf = malloc(strlen(p) + 8);
    if (*p == '-') { delval(k, name); free(name); free(buf); return; }
    if (*p == '"') {
        char *s;
        p++;
        s = unquote(&p);
        type = 1;
        n = strlen(s) + 1;
        memcpy(buf, s, n);
        free(s);
    } else if (!strncasecmp(p, "dword:", 6)) {
        uint32_t d = strtoul(p + 6, NULL, 16);
        type = 4;
        for (n = 0; n < 4; n++) buf[n] = d >> 8 * n;
    } else if (!strncasecmp(p, "hex", 3)) {
        type = 3;
        p += 3;
        if (*p == '(') type = strtol(p + 1, &p, 16), p++;
        if (*p == ':') p++;
        while (*p) {
            if (isxdigit((unsigned char)p[0]) && isxdigit((unsigned char)p[1])) {
                char h[3] = { p[0], p[1], 0 };
                buf[n++] = strtoul(h, NULL, 16);
                p += 2;
            } else p++;
        }
        if (unicode && (type == 1 || type == 2 || type == 7)) {
            unsigned char *u = malloc(2 * n + 2);
            n = u16to8(buf, n, u);
            free(buf);
            buf = u;
        }
    } else { free(name); free(buf); return; }
    setval(k, name, type, buf, n);
    free(name);
    free(buf);
}

/* reads the export at path into base; with skip, only keys below that root (it is cut off) */
static int parse_reg(const char *path, key *base, const char *skip)
{
    FILE *f = fopen(path, "r");
    char *line = NULL, *all = NULL;
    size_t cap = 0, alen = 0;
    ssize_t len;
    int unicode = 1;
    key *cur = NULL;
    if (!f) return ERROR_FILE_NOT_FOUND;
    while ((len = getline(&line, &cap, f)) >= 0) {
        char *s = line;
        while (len > 0 && (s[len - 1] == '\n' || s[len - 1] == '\r' || s[len - 1] == ' ')) s[--len] = 0;
        if (!strncmp(s, "\xEF\xBB\xBF", 3)) s += 3, len -= 3;
        if (all) while (*s == ' ' || *s == '\t') s++, len--;
        all = realloc(all, alen + len + 1);
        memcpy(all + alen, s, len + 1);
        alen += len;
        if (alen && all[alen - 1] == '\\' && all[0] != '[') { all[--alen] = 0; continue; }
        s = all;
        if (!strcmp(s, "REGEDIT4")) unicode = 0;
        else if (*s == '[') {
            s[strcspn(s, "]")] = 0;
            s++;
            cur = NULL;
            if (*s == '-') ;
            else if (!skip) cur = walk(base, s, 1);
            else if (!strncasecmp(s, skip, strlen(skip)) && (!s[strlen(skip)] || s[strlen(skip)] == '\\'))
                cur = walk(base, s + strlen(skip), 1);
        } else if (cur && (*s == '"' || *s == '@')) parse_value(cur, s, unicode);
        free(all);
        all = NULL;
        alen = 0;
    }
    free(all);
    free(line);
    fclose(f);
    return 0;
}

/* ---- the stand-in PCs ---- */
static int netfile(char *out, const char *a, const char *b)
{
    const char *net = getenv("BRAVONO_NETWORK");
    if (!net || !*net) return 0;
    return snprintf(out, PATH_MAX, "%s/%s%s%s", net, a, b ? "/" : "", b ? b : "") < PATH_MAX;
}

static int firstline(const char *path, char *out, size_t size)
{
    FILE *f = fopen(path, "r");
    out[0] = 0;
    if (!f) return 0;
    if (!fgets(out, size, f)) out[0] = 0;
    fclose(f);
    out[strcspn(out, "\r\n \t")] = 0;
    return out[0] != 0;
}

static int islocal(const char *name)
{
    char host[256] = "";
    gethostname(host, sizeof host - 1);
    host[strcspn(host, ".")] = 0;
    return !*name || !strcmp(name, ".") || !strcasecmp(name, "localhost") || !strcasecmp(name, host);
}

/* the PC a machine name ("\\NAME", "NAME", an address, "" for this one) reaches */
static int findpc(const char *machine, pc **out)
{
    char path[PATH_MAX], dir[64] = "", line[256], *c;
    struct stat st;
    pc *p;
    while (machine && *machine == '\\') machine++;
    if (!machine) machine = "";
    if (islocal(machine)) {
        if (!netfile(path, "local", NULL) || !firstline(path, dir, sizeof dir)) return ERROR_BAD_NETPATH;
    } else {
        FILE *f;
        if (!netfile(path, "hosts", NULL) || !(f = fopen(path, "r"))) return ERROR_BAD_NETPATH;
        while (!dir[0] && fgets(line, sizeof line, f)) {
            char name[64], addr[64];
            if (sscanf(line, "%63s %63s", name, addr) == 2 && (!strcasecmp(name, machine) || !strcmp(addr, machine)))
                strcpy(dir, name);
        }
        fclose(f);
        if (!dir[0]) return ERROR_BAD_NETPATH;
    }
    netfile(path, dir, "refuse");
    if (!stat(path, &st)) return ERROR_ACCESS_DENIED;
    netfile(path, dir, NULL);
    if (stat(path, &st)) return ERROR_BAD_NETPATH;
    for (p = pcs; p; p = p->next) if (!strcmp(p->dir, dir)) break;
    if (!p) {
        p = calloc(1, sizeof *p);
        strcpy(p->dir, dir);
        p->root = calloc(1, sizeof *p->root);
        p->root->name = strdup("");
        netfile(path, dir, "registry.reg");
        parse_reg(path, p->root, NULL);
        p->wow = walk(p->root, "HKEY_LOCAL_MACHINE\\SOFTWARE\\Wow6432Node", 0) != NULL;
        netfile(path, "local", NULL);  /* the computer name it reports: the local one reports this machine's */
        firstline(path, line, sizeof line);
        if (strcmp(line, dir)) strcpy(p->cname, dir);
        else gethostname(p->cname, sizeof p->cname - 1);
        p->cname[strcspn(p->cname, ".")] = 0;
        for (c = p->cname; *c; c++) *c = toupper((unsigned char)*c);
        p->next = pcs;
        pcs = p;
    }
    *out = p;
    return 0;
}

static key *hivekey(pc *p, uint32_t hive)
{
    key *hklm = walk(p->root, "HKEY_LOCAL_MACHINE", 1), *u;
    switch (hive) {
    case 0x80000000: return walk(hklm, "SOFTWARE\\Classes", 1);
    case 0x80000001:
        for (u = walk(p->root, "HKEY_USERS", 1)->kids; u; u = u->next)
            if (child(u, "Volatile Environment", 20, 0)) return u;
        return NULL;
    case 0x80000002: return hklm;
    case 0x80000003: return walk(p->root, "HKEY_USERS", 1);
    case 0x80000005: return walk(hklm, "SYSTEM\\CurrentControlSet\\Hardware Profiles\\Current", 1);
    }
    return NULL;
}

static hnd *newhnd(pc *p, key *k)
{
    hnd *h = malloc(sizeof *h);
    h->p = p;
    h->k = k;
    return h;
}

static int resolve(void *h, pc **p, key **k)
{
    uintptr_t v = (uintptr_t)h;
    uint32_t lo = (uint32_t)v;
    if ((v >> 32 == 0 || v >> 32 == 0xFFFFFFFFu) && lo >= 0x80000000u && lo <= 0x80000006u) {
        int err = findpc("", p);
        if (err) return err;
        *k = hivekey(*p, lo);
        return *k ? 0 : ERROR_FILE_NOT_FOUND;
    }
    if (!h) return 6;
    *p = ((hnd *)h)->p;
    *k = ((hnd *)h)->k;
    return 0;
}

/* ---- the registry functions ---- */
static int connect_registry(const char *machine, void *hive, void **out)
{
    pc *p;
    key *k;
    int err = findpc(machine, &p);
    if (err) return err;
    if (!(k = hivekey(p, (uint32_t)(uintptr_t)hive))) return ERROR_FILE_NOT_FOUND;
    *out = newhnd(p, k);
    return 0;
}

static int open_key(void *h, const char *sub, int sam, void **out)
{
    pc *p;
    key *k;
    int err = resolve(h, &p, &k);
    if (err) return err;
    if (!sub) sub = "";
    if ((sam & KEY_WOW64_32KEY) && p->wow) {
        char full[2048], path[2048];
        int n = fullpath(k, full, sizeof full);
        const char *pre = "HKEY_LOCAL_MACHINE\\SOFTWARE\\";
        snprintf(full + n, sizeof full - n, "\\%s\\", sub);
        if (!strncasecmp(full, pre, 28) && strncasecmp(full + 28, "Wow6432Node\\", 12)
            && snprintf(path, sizeof path, "%.28sWow6432Node\\%s", full, full + 28) < (int)sizeof path)
            strcpy(full, path);
        k = walk(p->root, full, 0);
    } else k = walk(k, sub, 0);
    if (!k) return ERROR_FILE_NOT_FOUND;
    *out = newhnd(p, k);
    return 0;
}

static int copydata(val *v, int *type, unsigned char *data, int *cb)
{
    if (type) *type = v->type;
    if (data && cb && *cb < v->len) { *cb = v->len; return ERROR_MORE_DATA; }
    if (data) memcpy(data, v->data, v->len);
    if (cb) *cb = v->len;
    return 0;
}

static int query_value(void *h, const char *name, int *type, unsigned char *data, int *cb)
{
    pc *p;
    key *k;
    val *v;
    int err = resolve(h, &p, &k);
    if (err) return err;
    if (!(v = findval(k, name ? name : ""))) return ERROR_FILE_NOT_FOUND;
    return copydata(v, type, data, cb);
}

static int set_value(void *h, const char *name, int type, const unsigned char *data, int cb)
{
    pc *p;
    key *k;
    int err = resolve(h, &p, &k);
    if (err) return err;
    setval(k, name ? name : "", type, data, cb);
    return 0;
}

static int copyname(const char *name, char *out, int *cch)
{
    int n = strlen(name);
    if (!cch || n >= *cch) return ERROR_MORE_DATA;
    memcpy(out, name, n + 1);
    *cch = n;
    return 0;
}

static int enum_key(void *h, int idx, char *name, int *cch)
{
    pc *p;
    key *k;
    int err = resolve(h, &p, &k);
    if (err) return err;
    for (k = k->kids; k && idx > 0; idx--) k = k->next;
    if (!k || idx < 0) return ERROR_NO_MORE_ITEMS;
    return copyname(k->name, name, cch);
}

static int enum_value(void *h, int idx, char *name, int *cch, int *type, unsigned char *data, int *cb)
{
    pc *p;
    key *k;
    val *v;
    int err = resolve(h, &p, &k);
    if (err) return err;
    for (v = k->vals; v && idx > 0; idx--) v = v->next;
    if (!v || idx < 0) return ERROR_NO_MORE_ITEMS;
    if ((err = copyname(v->name, name, cch))) return err;
    return copydata(v, type, data, cb);
}

static int load_key(void *h, const char *sub, const char *file)
{
    char rel[1024], path[PATH_MAX], *c;
    pc *p;
    key *k, *mount;
    int err = resolve(h, &p, &k);
    if (err) return err;
    if (!sub || !*sub || !file || !isalpha((unsigned char)file[0]) || file[1] != ':') return ERROR_INVALID_PARAMETER;
    if (child(k, sub, strlen(sub), 0)) return ERROR_ALREADY_EXISTS;
    snprintf(rel, sizeof rel, "files/%c%s", toupper((unsigned char)file[0]), file + 2);
    for (c = rel; *c; c++) if (*c == '\\') *c = '/';
    netfile(path, p->dir, rel);
    if (access(path, R_OK)) return ERROR_FILE_NOT_FOUND;
    mount = child(k, sub, strlen(sub), 1);
    mount->hive = 1;
    return parse_reg(path, mount, "HKEY_CURRENT_USER");
}

static int unload_key(void *h, const char *sub)
{
    pc *p;
    key *k, *m, **link;
    int err = resolve(h, &p, &k);
    if (err) return err;
    if (!sub || !(m = child(k, sub, strlen(sub), 0)) || !m->hive) return ERROR_INVALID_PARAMETER;
    for (link = &k->kids; *link != m; link = &(*link)->next) ;
    *link = m->next;  /* kept in memory: a handle still open into it stays valid */
    return 0;
}

int RegConnectRegistry(const char *machine, void *hive, void **result) { LOCKED(connect_registry(machine, hive, result)); }
int RegOpenKeyEx(void *h, const char *sub, int options, int sam, void **result) { (void)options; LOCKED(open_key(h, sub, sam, result)); }
int RegQueryValueEx(void *h, const char *name, void *reserved, int *type, unsigned char *data, int *cb) { (void)reserved; LOCKED(query_value(h, name, type, data, cb)); }
int RegSetValueEx(void *h, const char *name, int reserved, int type, const unsigned char *data, int cb) { (void)reserved; LOCKED(set_value(h, name, type, data, cb)); }
int RegEnumKeyEx(void *h, int idx, char *name, int *cch, void *r, void *cls, void *ccls, void *ft) { (void)r; (void)cls; (void)ccls; (void)ft; LOCKED(enum_key(h, idx, name, cch)); }
int RegEnumValue(void *h, int idx, char *name, int *cch, void *r, int *type, unsigned char *data, int *cb) { (void)r; LOCKED(enum_value(h, idx, name, cch, type, data, cb)); }
int RegLoadKey(void *h, const char *sub, const char *file) { LOCKED(load_key(h, sub, file)); }
int RegUnLoadKey(void *h, const char *sub) { LOCKED(unload_key(h, sub)); }

int RegCloseKey(void *h)
{
    uintptr_t v = (uintptr_t)h;
    if ((v >> 32 == 0 || v >> 32 == 0xFFFFFFFFu) && (uint32_t)v >= 0x80000000u && (uint32_t)v <= 0x80000006u) return 0;
    if (!h) return 6;
    free(h);
    return 0;
}

/* ---- SIDs: revision, count, 6-byte big-endian authority, count 32-bit sub-authorities ---- */
int IsValidSid(const unsigned char *sid) { return sid && sid[0] == 1 && sid[1] <= 15; }
void *GetSidIdentifierAuthority(unsigned char *sid) { return sid + 2; }
void *GetSidSubAuthorityCount(unsigned char *sid) { return sid + 1; }
void *GetSidSubAuthority(unsigned char *sid, int n) { return sid + 8 + 4 * n; }

static int fail(int err) { errno = err; return 0; }

static int sid_parse(const char *s, unsigned char *sid)
{
    char *end;
    unsigned long long auth;
    int i, n = 0;
    if (!s || strncasecmp(s, "S-1-", 4)) return 0;
    auth = strtoull(s + 4, &end, 0);
    if (end == s + 4) return 0;
    sid[0] = 1;
    for (i = 0; i < 6; i++) sid[2 + i] = auth >> 8 * (5 - i);
    while (*end == '-' && n < 15) {
        uint32_t sub = strtoul(end + 1, &end, 10);
        for (i = 0; i < 4; i++) sid[8 + 4 * n + i] = sub >> 8 * i;
        n++;
    }
    if (*end) return 0;
    sid[1] = n;
    return 8 + 4 * n;
}

static void sid_format(const unsigned char *sid, char *out)
{
    unsigned long long auth = 0;
    int i;
    for (i = 0; i < 6; i++) auth = auth << 8 | sid[2 + i];
    out += sprintf(out, auth >> 32 ? "S-1-0x%012llX" : "S-1-%llu", auth);
    for (i = 0; i < sid[1]; i++) {
        const unsigned char *b = sid + 8 + 4 * i;
        out += sprintf(out, "-%u", b[0] | b[1] << 8 | b[2] << 16 | (uint32_t)b[3] << 24);
    }
}

int ConvertSidToStringSid(const unsigned char *sid, char **out)
{
    if (!IsValidSid(sid)) return fail(ERROR_INVALID_SID);
    *out = malloc(16 + 11 * sid[1] + 16);
    sid_format(sid, *out);
    return 1;
}

int ConvertStringSidToSid(const char *s, void **out)
{
    unsigned char sid[68];
    int n = sid_parse(s, sid);
    if (!n) return fail(ERROR_INVALID_SID);
    *out = malloc(n);
    memcpy(*out, sid, n);
    return 1;
}

int AllocateAndInitializeSid(const unsigned char *auth, unsigned char count, uint32_t s0, uint32_t s1, uint32_t s2,
                             uint32_t s3, uint32_t s4, uint32_t s5, uint32_t s6, uint32_t s7, void **out)
{
    uint32_t subs[8] = { s0, s1, s2, s3, s4, s5, s6, s7 };
    unsigned char *sid;
    int i;
    if (count > 8) return fail(ERROR_INVALID_PARAMETER);
    sid = *out = malloc(8 + 4 * count);
    sid[0] = 1;
    sid[1] = count;
    memcpy(sid + 2, auth, 6);
    for (i = 0; i < 4 * count; i++) sid[8 + i] = subs[i / 4] >> 8 * (i % 4);
    return 1;
}

/* ---- accounts ---- */
/* looks up name (or, with name "", the SID string sid) in an accounts file; fills both */
static int account(const char *file, char *name, char *sid)
{
    FILE *f = fopen(file, "r");
    char line[1024];
    int found = 0;
    if (!f) return 0;
    while (!found && fgets(line, sizeof line, f)) {
        char *n = strtok(line, "\t\r\n"), *s = strtok(NULL, "\t\r\n");
        if (n && s && (*name ? !strcasecmp(n, name) : !strcasecmp(s, sid))) {
            strcpy(name, n);
            strcpy(sid, s);
            found = 1;
        }
    }
    fclose(f);
    return found;
}

/* the account on machine p with that name (domain\name or name) or SID string; dom gets its domain */
static int find_account(pc *p, const char *domain, char *name, char *sid, char *dom)
{
    char path[PATH_MAX];
    key *wl = walk(p->root, "HKEY_LOCAL_MACHINE\\SOFTWARE\\Microsoft\\Windows NT\\CurrentVersion\\Winlogon", 0);
    val *v = wl ? findval(wl, "CachePrimaryDomain") : NULL;
    netfile(path, p->dir, "accounts");
    if ((!domain || !strcasecmp(domain, p->cname) || !strcasecmp(domain, p->dir)) && account(path, name, sid)) {
        strcpy(dom, p->cname);
        return 1;
    }
    if (!v || v->type != 1 || (domain && strcasecmp(domain, (char *)v->data))) return 0;
    netfile(path, "accounts", NULL);
    if (!account(path, name, sid)) return 0;
    snprintf(dom, 64, "%s", (char *)v->data);
    return 1;
}

static int lookup_sid(const char *system, const unsigned char *sid, char *name, int *cch, char *dom, int *cchdom, int *use)
{
    char s[200], n[256] = "", d[64];
    pc *p;
    int err = findpc(system, &p);
    if (err) return fail(err);
    if (!IsValidSid(sid)) return fail(ERROR_INVALID_SID);
    sid_format(sid, s);
    if (!find_account(p, NULL, n, s, d)) return fail(ERROR_NONE_MAPPED);
    if (*cch <= (int)strlen(n) || *cchdom <= (int)strlen(d)) {
        *cch = strlen(n) + 1;
        *cchdom = strlen(d) + 1;
        return fail(ERROR_INSUFFICIENT_BUFFER);
    }
    copyname(n, name, cch);
    copyname(d, dom, cchdom);
    *use = 1;  /* SidTypeUser */
    return 1;
}

static int lookup_name(const char *system, const char *account_name, unsigned char *sid, int *cbsid, char *dom, int *cchdom, int *use)
{
    char domain[256] = "", n[256], s[200], d[64], *slash;
    unsigned char bin[68];
    int len, err;
    pc *p;
    if ((err = findpc(system, &p))) return fail(err);
    snprintf(n, sizeof n, "%s", account_name ? account_name : "");
    if ((slash = strchr(n, '\\'))) {
        *slash = 0;
        strcpy(domain, n);
        memmove(n, slash + 1, strlen(slash + 1) + 1);
    }
    if (!find_account(p, slash ? domain : NULL, n, s, d) || !(len = sid_parse(s, bin))) return fail(ERROR_NONE_MAPPED);
    if (!sid || *cbsid < len || *cchdom <= (int)strlen(d)) {
        *cbsid = len;
        *cchdom = strlen(d) + 1;
        return fail(ERROR_INSUFFICIENT_BUFFER);
    }
    memcpy(sid, bin, len);
    *cbsid = len;
    copyname(d, dom, cchdom);
    *use = 1;
    return 1;
}

int LookupAccountSid(const char *system, const unsigned char *sid, char *name, int *cch, char *dom, int *cchdom, int *use)
{ LOCKED(lookup_sid(system, sid, name, cch, dom, cchdom, use)); }
int LookupAccountName(const char *system, const char *account_name, unsigned char *sid, int *cbsid, char *dom, int *cchdom, int *use)
{ LOCKED(lookup_name(system, account_name, sid, cbsid, dom, cchdom, use)); }

/* ---- privileges: the token grants every privilege asked for ---- */
static const struct { const char *name; int64_t luid; } privileges[] = {
    { "SeSecurityPrivilege", 8 }, { "SeBackupPrivilege", 17 }, { "SeRestorePrivilege", 18 } };
static int token;

int OpenProcessToken(void *process, int access, void **result) { (void)process; (void)access; *result = &token; return 1; }

int LookupPrivilegeValue(const char *system, const char *name, int64_t *luid)
{
    size_t i;
    (void)system;
    for (i = 0; i < sizeof privileges / sizeof *privileges; i++)
        if (name && !strcasecmp(name, privileges[i].name)) { *luid = privileges[i].luid; return 1; }
    return fail(ERROR_NO_SUCH_PRIVILEGE);
}

int AdjustTokenPrivileges(void *tok, int disable_all, const void *state, int buflen, void *previous, int *retlen)
{
    (void)tok; (void)disable_all; (void)state; (void)buflen; (void)previous;
    if (retlen) *retlen = 0;
    errno = 0;  /* ERROR_SUCCESS: all were assigned */
    return 1;
}
