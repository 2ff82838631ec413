/* Stand-in for the board's native driver library TCUSB48IOx64.dll and for the board itself.
 * It simulates one board, with its inputs wired back from its outputs: output Sn drives inputs
 * En and E(n+16). TCUSB48IO_SERIAL holds the serial number of the board that is connected
 * (unset: none), TCUSB48IO_WDG_MS the watchdog delay in milliseconds (default 1000).
 * Every call that changes the board writes one line to stderr. */
#include <stdio.h>
#include <stdlib.h>
#include <stdint.h>
#include <time.h>

static int open_module;                 /* module number the board is open as, 0 when closed */
static unsigned short outputs;
static uint32_t inputs;                 /* inputs of the last sample */
static uint32_t counts[33];             /* rises seen on input e, e from 1 to 32 */
static int wdg_armed;
static long wdg_ms, wdg_last;

static long now_ms(void)
{
    struct timespec t;
    clock_gettime(CLOCK_MONOTONIC, &t);
    return t.tv_sec * 1000L + t.tv_nsec / 1000000L;
}

int TCUSB48IO_OpenN(int n, uint32_t *serial)
{
    const char *board = getenv("TCUSB48IO_SERIAL");
    uint32_t asked = *serial, board_serial = board ? (uint32_t)strtoul(board, NULL, 10) : 0;
    int ret = 0;
    if (board == NULL) ret = 3;
    else if (n < 1) ret = 2;
    else if (asked != 0 && asked != board_serial) ret = 1;
    else {
        *serial = board_serial;
        open_module = n;
    }
    fprintf(stderr, "TCUSB48IO_OpenN(%d, %u) = %d, serial %u\n", n, asked, ret, *serial);
    return ret;
}

int TCUSB48IO_Close(int n)
{
    int ret = n == open_module ? 0 : 4;
    if (ret == 0) open_module = 0;
    fprintf(stderr, "TCUSB48IO_Close(%d) = %d\n", n, ret);
    return ret;
}

int TCUSB48IO_Refresh(int n)
{
    uint32_t sample, rises;
    int e;
    if (n != open_module) return 4;
    if (wdg_armed && now_ms() - wdg_last >= wdg_ms) {
        outputs = 0;
        wdg_armed = 0;
        fprintf(stderr, "watchdog expired after %ld ms: outputs 0x0000\n", wdg_ms);
    }
    sample = outputs | ((uint32_t)outputs << 16);
    rises = sample & ~inputs;
    for (e = 1; e <= 32; e++)
        if (rises & (1u << (e - 1))) counts[e]++;
    inputs = sample;
    return 0;
}

int TCUSB48IO_Input(int n, uint32_t *data)
{
    if (n != open_module) return 4;
    *data = inputs;
    return 0;
}

int TCUSB48IO_Output(int n, unsigned short data)
{
    int ret = n == open_module ? 0 : 4;
    if (ret == 0) outputs = data;
    fprintf(stderr, "TCUSB48IO_Output(%d, 0x%04x) = %d\n", n, data, ret);
    return ret;
}

void TCUSB48IO_BitOutput(int n, int s, int state)
{
    if (n == open_module && s >= 1 && s <= 16) {
        if (state) outputs |= 1u << (s - 1);
        else outputs &= ~(1u << (s - 1));
    }
    fprintf(stderr, "TCUSB48IO_BitOutput(%d, %d, %d): outputs 0x%04x\n", n, s, state, outputs);
}

int TCUSB48IO_Counter(int n, int e, unsigned char *data)
{
    if (n != open_module) return 4;
    if (e < 1 || e > 32) return 2;
    *data = (unsigned char)counts[e];
    return 0;
}

int TCUSB48IO_WdgRun(int n)
{
    const char *ms = getenv("TCUSB48IO_WDG_MS");
    int ret = n == open_module ? 0 : 4;
    if (ret == 0) {
        wdg_ms = ms ? atol(ms) : 1000;
        wdg_last = now_ms();
        wdg_armed = 1;
    }
    fprintf(stderr, "TCUSB48IO_WdgRun(%d) = %d, %ld ms\n", n, ret, wdg_ms);
    return ret;
}

void TCUSB48IO_WdgStop(int n)
{
    if (n == open_module) wdg_armed = 0;
    fprintf(stderr, "TCUSB48IO_WdgStop(%d)\n", n);
}

void TCUSB48IO_WdgRearm(int n)
{
    if (n == open_module) wdg_last = now_ms();
    fprintf(stderr, "TCUSB48IO_WdgRearm(%d)\n", n);
}
