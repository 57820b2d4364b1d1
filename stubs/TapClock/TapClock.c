/* Stand-in for the Tap+ clock and the Windows DLLs cyroRex reaches it through (setupapi.dll,
 * kernel32.dll, user32.dll, mpr.dll). Not the real device or Windows: a small library that Mono
 * loads through the dllmap entries in cyroRex.exe.config. It emulates one clock (hardware id
 * Vid_04d8&Pid_f898) whose state lives in the text file named by TAPCLOCK_STATE; with no variable
 * or no file, no clock is attached. The file is read before each request and written back after
 * each change. Its lines (key=value):
 *   part, serial, mfgdate, firmware, name, jobsite   fields as the clock reports them
 *   time=yy-mm-dd HH:MM:SS, setat=<unix seconds>       clock time, and when it was that time
 *   head, tail                                         punch slots (0..11902) of write and read
 *   punch=<slot>,<IN|OUT>,<iButton 14 hex>,<yyyy-mm-dd HH:MM>   one stored punch
 * Mono reads errno as the last Win32 error, so each call sets it (0 for success). */
#include <errno.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <stdint.h>
#include <time.h>
#include <sys/stat.h>

#define SLOTS 11903
#define ERROR_FILE_NOT_FOUND 2
#define ERROR_INSUFFICIENT_BUFFER 122
#define ERROR_NO_MORE_ITEMS 259
#define ERROR_NOT_CONNECTED 2250

typedef struct { int used, in, y, mo, d, h, mi; unsigned char ib[7]; } Punch;
static struct {
    char part[8], serial[8], mfg[20], firmware[8], name[24], jobsite[24];
    long long time, setat; /* clock time as seconds of a naive (UTC) calendar */
    int head, tail;
    Punch p[SLOTS];
} S;

static const char *HWID = "USB\\Vid_04d8&Pid_f898&Rev_0100";
static const char *PATH = "\\\\?\\usb#vid_04d8&pid_f898#tapclock#{4d1e55b2-f16f-11cf-88cb-001111000030}";
static int read_handle, write_handle, notify_handle, devinfo_handle;
static unsigned char reply[65];
static int reply_ready;

static const char *state_file(void) {
    const char *f = getenv("TAPCLOCK_STATE");
    struct stat st;
    return (f && *f && stat(f, &st) == 0) ? f : NULL;
}

static void copy(char *dst, size_t n, const char *src) {
    size_t l = strcspn(src, "\r\n");
    if (l >= n) l = n - 1;
    memcpy(dst, src, l);
    dst[l] = 0;
}

static long long parse_time(const char *s) {
    struct tm t = {0};
    if (sscanf(s, "%d-%d-%d %d:%d:%d", &t.tm_year, &t.tm_mon, &t.tm_mday, &t.tm_hour, &t.tm_min, &t.tm_sec) < 5) return 0;
    if (t.tm_year < 100) t.tm_year += 2000;
    t.tm_year -= 1900; t.tm_mon -= 1;
    return (long long)timegm(&t);
}

static int load(void) {
    const char *f = state_file();
    FILE *fp = f ? fopen(f, "r") : NULL;
    char line[256];
    struct stat st;
    if (!fp) return 0;
    memset(&S, 0, sizeof S);
    stat(f, &st);
    S.setat = st.st_mtime;
    while (fgets(line, sizeof line, fp)) {
        char *v = strchr(line, '=');
        if (!v || line[0] == '#') continue;
        *v++ = 0;
        if (!strcmp(line, "part")) copy(S.part, sizeof S.part, v);
        else if (!strcmp(line, "serial")) copy(S.serial, sizeof S.serial, v);
        else if (!strcmp(line, "mfgdate")) copy(S.mfg, sizeof S.mfg, v);
        else if (!strcmp(line, "firmware")) copy(S.firmware, sizeof S.firmware, v);
        else if (!strcmp(line, "name")) copy(S.name, sizeof S.name, v);
        else if (!strcmp(line, "jobsite")) copy(S.jobsite, sizeof S.jobsite, v);
        else if (!strcmp(line, "time")) S.time = parse_time(v);
        else if (!strcmp(line, "setat")) S.setat = atoll(v);
        else if (!strcmp(line, "head")) S.head = atoi(v) % SLOTS;
        else if (!strcmp(line, "tail")) S.tail = atoi(v) % SLOTS;
        else if (!strcmp(line, "punch")) {
            int slot, i; char type[4], hex[15]; Punch q = {1};
            if (sscanf(v, "%d,%3[A-Z],%14[0-9A-Fa-f],%d-%d-%d %d:%d", &slot, type, hex, &q.y, &q.mo, &q.d, &q.h, &q.mi) != 8
                || slot < 0 || slot >= SLOTS || strlen(hex) != 14) continue;
            q.in = !strcmp(type, "IN");
            for (i = 0; i < 7; i++) sscanf(hex + 2 * i, "%2hhx", &q.ib[i]);
            S.p[slot] = q;
        }
    }
    fclose(fp);
    return 1;
}

static void save(void) {
    const char *f = state_file();
    char tmp[4096], ts[32];
    FILE *fp;
    int i;
    time_t t = (time_t)S.time;
    struct tm tm;
    if (!f) return;
    snprintf(tmp, sizeof tmp, "%s.new", f);
    if (!(fp = fopen(tmp, "w"))) return;
    gmtime_r(&t, &tm);
    strftime(ts, sizeof ts, "%y-%m-%d %H:%M:%S", &tm);
    fprintf(fp, "part=%s\nserial=%s\nmfgdate=%s\nfirmware=%s\nname=%s\njobsite=%s\ntime=%s\nsetat=%lld\nhead=%d\ntail=%d\n",
            S.part, S.serial, S.mfg, S.firmware, S.name, S.jobsite, ts, S.setat, S.head, S.tail);
    for (i = 0; i < SLOTS; i++) {
        Punch *q = &S.p[i];
        if (!q->used) continue;
        fprintf(fp, "punch=%d,%s,%02X%02X%02X%02X%02X%02X%02X,%04d-%02d-%02d %02d:%02d\n", i, q->in ? "IN" : "OUT",
                q->ib[0], q->ib[1], q->ib[2], q->ib[3], q->ib[4], q->ib[5], q->ib[6], q->y, q->mo, q->d, q->h, q->mi);
    }
    fclose(fp);
    rename(tmp, f);
}

/* ASCII field at byte 2, padded with spaces (left with zeros when zeros is set) to width. */
static void put_text(const char *s, int width, int zeros) {
    int l = (int)strlen(s), pad = l < width ? width - l : 0, i;
    memset(reply + 2, zeros ? '0' : ' ', width);
    for (i = 0; i < width - pad; i++) reply[2 + (zeros ? pad : 0) + i] = (unsigned char)s[i];
}

/* ASCII field of the request from byte 2, trailing spaces and fill bytes dropped. */
static void get_text(const unsigned char *in, int width, char *dst) {
    int i;
    for (i = 0; i < width && in[2 + i] != 255; i++) dst[i] = (char)in[2 + i];
    while (i > 0 && dst[i - 1] == ' ') i--;
    dst[i] = 0;
}

static int bcd(int v) { return ((v / 10) % 10) << 4 | v % 10; }

/* A punch position as Get_TransHead / Get_TransTail decode it from bytes 3 to 5. */
static void put_position(int p) {
    long raw = p <= 5935 ? p * 11L + 128 : 65536 + (p - 5936) * 11L;
    reply[3] = (unsigned char)(raw >> 16); reply[4] = (unsigned char)(raw >> 8); reply[5] = (unsigned char)raw;
}

/* A punch position as Set_TransHead / Set_TransTail encode it in bytes 3 to 5. */
static int get_position(const unsigned char *in) {
    int v = in[4] << 8 | in[5];
    int p = in[3] == 0 ? (v - 128) / 11 : 5946 + v / 11;
    return ((p % SLOTS) + SLOTS) % SLOTS;
}

static int pending(void) { return ((S.head - S.tail) % SLOTS + SLOTS) % SLOTS; }

static void request(const unsigned char *in) {
    int cmd = in[1], changed = 1, n, i;
    memset(reply, 255, sizeof reply);
    reply[0] = 0; reply[1] = (unsigned char)cmd;
    switch (cmd) {
    case 1: get_text(in, 4, S.part); break;
    case 2: get_text(in, 6, S.serial); break;
    case 3: get_text(in, 16, S.mfg); break;
    case 4: get_text(in, 20, S.name); break;
    case 5: get_text(in, 20, S.jobsite); break;
    case 6: S.head = get_position(in); break;
    case 7: S.tail = get_position(in); break;
    case 8: {
        struct tm t = {0};
        int d[12];
        for (i = 0; i < 12; i++) d[i] = in[2 + i] % 10;
        t.tm_year = 100 + d[0] * 10 + d[1]; t.tm_mon = d[2] * 10 + d[3] - 1; t.tm_mday = d[4] * 10 + d[5];
        t.tm_hour = d[6] * 10 + d[7]; t.tm_min = d[8] * 10 + d[9]; t.tm_sec = d[10] * 10 + d[11];
        S.time = (long long)timegm(&t);
        S.setat = (long long)time(NULL);
        break;
    }
    case 112: if (pending() > 0) S.tail = (S.tail + 1) % SLOTS; break;
    case 113: S.head = (S.head + 1) % SLOTS; break;
    case 200: memset(S.p, 0, sizeof S.p); S.head = S.tail = 0; break;
    default:
        changed = 0;
        switch (cmd) {
        case 101: put_text(S.part, 4, 0); break;
        case 102: put_text(S.serial, 6, 1); break;
        case 103: put_text(S.mfg, 16, 0); break;
        case 104: put_text(S.name, 20, 0); break;
        case 105: put_text(S.jobsite, 20, 0); break;
        case 106: put_position(S.head); break;
        case 107: put_position(S.tail); break;
        case 108: {
            time_t t = (time_t)(S.time + time(NULL) - S.setat);
            struct tm tm;
            gmtime_r(&t, &tm);
            reply[2] = bcd(tm.tm_year % 100); reply[3] = bcd(tm.tm_mon + 1); reply[4] = bcd(tm.tm_mday);
            reply[5] = bcd(tm.tm_hour); reply[6] = bcd(tm.tm_min); reply[7] = bcd(tm.tm_sec);
            break;
        }
        case 109: put_text(S.firmware, 5, 0); break;
        case 110:
        case 111:
            n = pending();
            reply[2] = (unsigned char)(n >> 8); reply[3] = (unsigned char)n;
            if (cmd == 111 && n > 0 && S.p[S.tail].used) { /* an unwritten slot reads as erased (255) */
                Punch *q = &S.p[S.tail];
                reply[4] = q->in ? 1 : 0;
                memcpy(reply + 5, q->ib, 7);
                reply[12] = (unsigned char)((q->y % 10) << 4 | (q->mo & 15));
                reply[13] = (unsigned char)(q->d << 3 | (q->h >> 2 & 7));
                reply[14] = (unsigned char)((q->h & 3) << 6 | (q->mi & 63));
            }
            break;
        }
    }
    if (changed) save();
    reply_ready = 1;
}

/* ---- setupapi.dll ---- */
void *SetupDiGetClassDevs(void *guid, void *enumerator, void *parent, uint32_t flags) {
    errno = 0;
    return &devinfo_handle;
}

int SetupDiEnumDeviceInterfaces(void *set, void *info, const unsigned char *guid, uint32_t index, unsigned char *data) {
    if (set != &devinfo_handle || index != 0 || !state_file()) { errno = ERROR_NO_MORE_ITEMS; return 0; }
    memcpy(data + 4, guid, 16);          /* InterfaceClassGuid */
    *(uint32_t *)(data + 20) = 1;        /* Flags: active */
    errno = 0;
    return 1;
}

int SetupDiEnumDeviceInfo(void *set, uint32_t index, unsigned char *data) {
    if (set != &devinfo_handle || index != 0 || !state_file()) { errno = ERROR_NO_MORE_ITEMS; return 0; }
    *(uint32_t *)(data + 20) = 1;        /* DevInst */
    errno = 0;
    return 1;
}

/* The hardware id as a UTF-16 multi-string. */
int SetupDiGetDeviceRegistryProperty(void *set, void *info, uint32_t prop, uint32_t *type, uint16_t *buf, uint32_t size, uint32_t *required) {
    uint32_t need = (uint32_t)(strlen(HWID) + 2) * 2, i;
    if (type) *type = 7;                 /* REG_MULTI_SZ */
    if (required) *required = need;
    if (!buf || size < need) { errno = ERROR_INSUFFICIENT_BUFFER; return 0; }
    for (i = 0; HWID[i]; i++) buf[i] = (uint16_t)HWID[i];
    buf[i] = buf[i + 1] = 0;
    errno = 0;
    return 1;
}

/* Both forms: the size comes back through required (when given), the path at buffer + 4. */
int SetupDiGetDeviceInterfaceDetail(void *set, void *data, unsigned char *buf, uint32_t size, uint32_t *required, void *info) {
    uint32_t need = 4 + (uint32_t)(strlen(PATH) + 1) * 2, i;
    if (required) *required = need;
    if (!buf || size < need) { errno = ERROR_INSUFFICIENT_BUFFER; return 0; }
    for (i = 0; i <= strlen(PATH); i++) { buf[4 + 2 * i] = (unsigned char)PATH[i]; buf[5 + 2 * i] = 0; }
    errno = 0;
    return 1;
}

int SetupDiDestroyDeviceInfoList(void *set) { errno = 0; return 1; }

/* ---- user32.dll ---- */
void *RegisterDeviceNotification(void *window, void *filter, uint32_t flags) { errno = 0; return &notify_handle; }

/* ---- kernel32.dll ---- */
void *CreateFile(const char *name, uint32_t access, uint32_t share, void *security, uint32_t disposition, uint32_t flags, void *tmpl) {
    if (!name || strcmp(name, PATH) != 0 || !state_file()) { errno = ERROR_FILE_NOT_FOUND; return (void *)(intptr_t)-1; }
    errno = 0;
    return (access & 0x80000000u) ? (void *)&read_handle : (void *)&write_handle;
}

int WriteFile(void *h, const unsigned char *buf, uint32_t n, uint32_t *written, void *overlapped) {
    if (h != &write_handle || n < 22 || !load()) { errno = ERROR_FILE_NOT_FOUND; return 0; }
    request(buf);
    if (written) *written = n;
    errno = 0;
    return 1;
}

int ReadFile(void *h, unsigned char *buf, uint32_t n, uint32_t *got, void *overlapped) {
    if (h != &read_handle || !reply_ready) { errno = ERROR_FILE_NOT_FOUND; return 0; }
    if (n > sizeof reply) n = sizeof reply;
    memcpy(buf, reply, n);
    reply_ready = 0;
    if (got) *got = n;
    errno = 0;
    return 1;
}

/* ---- mpr.dll ---- */
int WNetGetConnectionA(const char *local, char *remote, int *size) { errno = 0; return ERROR_NOT_CONNECTED; }
