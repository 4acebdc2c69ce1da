/*
 * Stand-in for Silicon Labs' USBXpress library (SiUSBXp.dll), which drives the servo programming
 * interface. Not the real library: it simulates the interface with one servo attached, built as
 * libSiUSBXp.so beside MelreZo.exe, where Mono maps Lib "SiUSBXp.dll" to it.
 * At 19200 baud the servo is an HS-5/7 servo (4-byte frames on a 256-byte memory), at 115200 a
 * D-series servo (16-bit registers, firmware upload). Replies are queued inside SI_Write and
 * built from the servo's memory; what is written is stored there.
 * The HS-5/7 servo's firmware version is 35, or SIUSBXP_HS_VERSION when that is set: the window
 * opens the fail-safe test only for versions 23 to 30, and Resolution High only above 30.
 */
#include <stdint.h>
#include <stdlib.h>
#include <string.h>

#define HANDLE ((void *)0x5A)
static const char product[40] = "valdania_bl_servo_interface_model_#_001";

static int attached = 1, is_open, baud, hs_ready, boot;
static uint8_t rxq[70000];
static int rx_len;
static uint8_t hs_mem[256];
static int hs_pulse;             /* last move, in quarter microseconds */
static int hs_version;
static uint16_t d_reg[128];      /* D-series registers, index = address / 2 */
static uint8_t image[65536 + 16];     /* firmware image stored by the boot loader */

static const uint8_t hs_params[37] = {
    /* kp_min kp_max kpj kd kdj asccnt kv */ 20, 60, 4, 30, 10, 5, 64,
    /* ioffset*4 = 2000 */ 0x07, 0xD0, /* smin*4 = 3600 */ 0x0E, 0x10, /* smax*4 = 8400 */ 0x20, 0xD0,
    /* imin, imax */ 0, 100, 3, 232, /* sref*4 = 6000 */ 0x17, 0x70, /* apos aneg */ 128, 128,
    /* fs_time */ 0, 50, /* ms_time */ 0, 20, /* fpos*4 = 6000 */ 0x17, 0x70, /* status */ 0,
    /* 28: checksum */ 0, /* type */ 1, 0, 0, /* diss_limit */ 80, /* stell_limit */ 100,
    /* high_reg */ 0, /* stretch */ 0, 0};

static void reset_servo(void)
{
    int i, sum = 0;
    memset(hs_mem, 0, sizeof hs_mem);
    memcpy(hs_mem, hs_params, 37);
    for (i = 0; i < 28; i++) sum += hs_mem[i];
    hs_mem[28] = (uint8_t)(256 - sum % 256);
    memcpy(hs_mem + 48, hs_mem, 37);              /* factory copy */
    memcpy(hs_mem + 96, "HS-7XXX", 7);            /* model name */
    for (i = 0; i < 36; i++) hs_mem[129 + i] = hs_mem[i];   /* RAM copy */
    hs_pulse = 6000;
    hs_version = getenv("SIUSBXP_HS_VERSION") ? atoi(getenv("SIUSBXP_HS_VERSION")) : 35;

    memset(d_reg, 0, sizeof d_reg);
    d_reg[0] = 945;        /* model D945 */
    d_reg[2 / 2] = 1;
    d_reg[4 / 2] = 40;     /* firmware */
    d_reg[6 / 2] = 12045;  /* date YYDDD */
    d_reg[30 / 2] = 3000;  /* goal position, centre */
    d_reg[76 / 2] = 1500;
    d_reg[78 / 2] = 4;     /* dead band */
    d_reg[84 / 2] = 4000;
    d_reg[96 / 2] = 6;
    d_reg[100 / 2] = 1843;
    d_reg[156 / 2] = 20;
    d_reg[176 / 2] = 11792; /* end points, position units: 2400 us */
    d_reg[178 / 2] = 4592;  /* 600 us */
    d_reg[194 / 2] = 8192;  /* 1500 us */
    boot = 0;
}

static int ok_handle(void *h) { return attached && is_open && h == HANDLE; }

static void queue(const uint8_t *p, int n)
{
    if (n > (int)sizeof rxq - rx_len) n = (int)sizeof rxq - rx_len;
    memcpy(rxq + rx_len, p, n);
    rx_len += n;
}

/* The position follows the last move: about 512 at 1500 us, 25 counts for 50 us. */
static int hs_position(void)
{
    int p = 512 + (hs_pulse - 6000) / 8;
    return p < 0 ? 0 : p > 1023 ? 1023 : p;
}

static void hs_frame(const uint8_t *f)
{
    uint8_t r[6];
    int pos;
    if ((f[0] + f[1] + f[2] + f[3]) % 256 != 0) return;
    memcpy(r, f, 4);
    r[4] = r[5] = 0;
    switch (f[0]) {
    case 98:  hs_mem[f[1]] = f[2]; r[4] = hs_mem[f[1]]; break;
    case 100: if (f[1] >= 128 && f[1] <= 164) hs_mem[f[1]] = f[2];
              r[4] = hs_mem[f[1]]; break;
    case 97:  r[4] = hs_mem[f[1]]; break;
    case 101: pos = hs_position(); r[4] = (uint8_t)(pos >> 8); r[5] = (uint8_t)pos; break;
    case 102: hs_pulse = f[1] * 256 + f[2]; break;
    case 103: r[4] = (uint8_t)hs_version; break;
    default: return;
    }
    queue(r, 6);
}

static int d_position(void)
{
    int p = 8192 + (d_reg[30 / 2] - 3000) * 2;
    return p < 0 ? 0 : p > 65535 ? 65535 : p;
}

static void d_packet(const uint8_t *p, int n)
{
    int i, sum = 0, value, len = n > 3 ? p[3] : 0;
    uint8_t r[7];
    if (n < 5 + len || p[0] != 150) return;
    for (i = 1; i < 4 + len; i++) sum += p[i];
    if (sum % 256 != p[4 + len]) return;
    if (len == 0) {                                    /* read request */
        value = p[2] == 12 ? d_position() : d_reg[p[2] / 2];
        r[0] = 105; r[1] = p[1]; r[2] = p[2]; r[3] = 2;
        r[4] = (uint8_t)value; r[5] = (uint8_t)(value >> 8);
        r[6] = (uint8_t)((r[1] + r[2] + r[3] + r[4] + r[5]) % 256);
        queue(r, 7);
        return;
    }
    if (p[3] == 18 && p[2] == 19) {                    /* firmware frame: offset, 16 bytes */
        if (boot) memcpy(image + p[4] + p[5] * 256, p + 6, 16);
        return;
    }
    if (p[3] != 2) return;
    value = p[4] + p[5] * 256;
    if (p[2] == 70 && (value & 0x8000)) boot = 1;
    if (boot && p[2] == 18) memset(image, 0, sizeof image);
    if (boot && p[2] == 17) boot = 0;
    if (boot && p[2] == 20) {                          /* verify dump */
        static const uint8_t zero = 0;
        queue(p, 7);
        queue(&zero, 1);
        queue(image, value + 1);
        return;
    }
    d_reg[p[2] / 2] = (uint16_t)value;
}

int SI_GetNumDevices(int *n) { *n = attached; return 0; }

int SI_GetProductString(int dev, char *buf, int flags)
{
    (void)flags;
    if (dev == attached - 1) memcpy(buf, product, sizeof product);
    else if (dev < attached) memcpy(buf, "another USB device", 19);
    return 0;
}

int SI_GetDriverVersion(int *hi, int *lo) { *hi = 3 << 16 | 2; *lo = 1 << 16; return 0; }

int SI_Open(int dev, void **h)
{
    if (!attached || dev != attached - 1) return 0xFF;
    *h = HANDLE;
    is_open = 1;
    rx_len = 0;
    hs_ready = 0;
    return 0;
}

int SI_Close(void *h)
{
    if (h == HANDLE) is_open = 0;
    return 0;
}

int SI_SetTimeouts(int rd, int wr) { (void)rd; (void)wr; return 0; }
int SI_SetFlowControl(void *h, uint8_t a, uint8_t b, uint8_t c, uint8_t d, uint8_t e, int x)
{ (void)h; (void)a; (void)b; (void)c; (void)d; (void)e; (void)x; return 0; }
int SI_SetBreak(void *h, short on) { (void)h; (void)on; return 0; }

int SI_SetBaudRate(void *h, int rate)
{
    if (ok_handle(h)) baud = rate;
    return 0;
}

int SI_FlushBuffers(void *h, uint8_t tx, uint8_t rx)
{
    (void)tx;
    if (ok_handle(h) && rx) rx_len = 0;
    return 0;
}

/* The HS-5/7 servo keeps one 0x2B waiting until the host answers it. */
static void announce(void)
{
    static const uint8_t hello = 0x2B;
    if (baud == 19200 && !hs_ready && rx_len == 0) queue(&hello, 1);
}

int SI_Write(void *h, const uint8_t *buf, int n, int *written, void *o)
{
    int i;
    (void)o;
    if (!ok_handle(h)) return 0;
    if (written) *written = n;
    if (baud == 19200) {
        if (n == 1) {
            if (buf[0] == 0x2B && !hs_ready) { hs_ready = 1; rx_len = 0; }
        } else if (hs_ready) {
            for (i = 0; i + 4 <= n; i += 4) hs_frame(buf + i);
        }
    } else if (baud == 115200) {
        d_packet(buf, n);
    }
    return 0;
}

int SI_CheckRXQueue(void *h, int *n, int *status)
{
    if (!ok_handle(h)) { *n = 0; return 0; }
    announce();
    *n = rx_len;
    if (status) *status = rx_len ? 2 : 0;
    return 0;
}

int SI_Read(void *h, uint8_t *buf, int n, int *got, void *o)
{
    (void)o;
    if (!ok_handle(h)) { if (got) *got = 0; return 0; }
    announce();
    if (n > rx_len) n = rx_len;
    if (n < 0) n = 0;
    memcpy(buf, rxq, n);
    memmove(rxq, rxq + n, rx_len - n);
    rx_len -= n;
    if (got) *got = n;
    return 0;
}

/* Test hooks, not part of USBXpress: attach n USB devices, the interface being the last (0 unplugs
 * it), and power the servo up anew. */
void SIStub_SetAttached(int on) { attached = on; if (!on) is_open = 0; }
void SIStub_Reset(void) { is_open = 0; rx_len = 0; hs_ready = 0; baud = 0; reset_servo(); }

__attribute__((constructor)) static void init(void) { reset_servo(); }
