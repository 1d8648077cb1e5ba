/* Stand-in for WinIo.dll (direct I/O-port access, used to pulse the cash drawer). Keeps the value
 * written to each port, answers GetPortVal with it, and logs each write as "PORT VALUE" in hex to
 * the file named by WINIO_LOG (default WinIo.log in the working folder). */
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>

static uint32_t ports[65536];

int InitializeWinIo(void) { return 1; }
int ShutdownWinIo(void) { return 1; }

int GetPortVal(uint16_t port, uint32_t *val, uint8_t size) {
    *val = ports[port];
    return 1;
}

int SetPortVal(uint16_t port, uint32_t val, uint8_t size) {
    const char *name = getenv("WINIO_LOG");
    FILE *f = fopen(name && *name ? name : "WinIo.log", "a");
    ports[port] = val;
    if (!f) return 0;
    fprintf(f, "%X %02X\n", port, val);
    fclose(f);
    return 1;
}
