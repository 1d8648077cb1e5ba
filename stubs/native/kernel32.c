/* Stand-in for the kernel32.dll calls the programs make outside Windows (mapped by a dllmap in each
 * exe's .config):
 *  - CreateProcess (005 starts the POS): starts the named program, backslashes read as '/', relative
 *    to the working folder; a .exe runs through the runtime named as it beside it if there is one, else
 *    through mono. Fills PROCESS_INFORMATION with the pid.
 *  - CreateFile / WriteFile / CloseHandle and the comm-state calls (the invoice printer on COMn):
 *    the port name is opened as a file of that name in the working folder (the start script links
 *    it to a pseudo-terminal or leaves a plain file whose bytes can be read back); the serial
 *    settings are accepted as they are. */
#define _GNU_SOURCE
#include <fcntl.h>
#include <stdint.h>
#include <stdlib.h>
#include <string.h>
#include <unistd.h>

typedef struct { void *hProcess; void *hThread; uint32_t dwProcessId; uint32_t dwThreadId; } PROCESS_INFORMATION;

static char *unix_path(const char *p) {
    char *s = strdup(p ? p : ""), *r = s, *w = s;
    for (; *r; r++) {
        char c = *r == '\\' ? '/' : *r;
        if (c == '/' && w > s && w[-1] == '/') continue;
        *w++ = c;
    }
    *w = 0;
    return s;
}

int CreateProcess(const char *app, const char *cmdline, void *pa, void *ta, int inherit, uint32_t flags,
                  void *env, const char *dir, void *startup, PROCESS_INFORMATION *pi) {
    char *path = unix_path(app && *app ? app : cmdline);
    size_t n = strlen(path);
    pid_t pid = fork();
    if (pid < 0) return 0;
    if (pid == 0) {
        setsid();
        if (dir && *dir && chdir(unix_path(dir)) != 0) _exit(127);
        if (n > 4 && strcasecmp(path + n - 4, ".exe") == 0) {
            /* A runtime named as the program beside it (stubs/layout.sh) gives the process that name. */
            char *runtime = strndup(path, n - 4);
            if (access(runtime, X_OK) == 0) execl(runtime, runtime, path, (char *)NULL);
            execlp("mono", "mono", path, (char *)NULL);
        } else
            execl(path, path, (char *)NULL);
        _exit(127);
    }
    /* The handles are descriptors of /dev/null, so that CloseHandle on them closes nothing else. */
    if (pi) {
        pi->hProcess = (void *)(intptr_t)open("/dev/null", O_RDONLY);
        pi->hThread = (void *)(intptr_t)open("/dev/null", O_RDONLY);
        pi->dwProcessId = pid; pi->dwThreadId = 0;
    }
    free(path);
    return 1;
}

intptr_t CreateFile(const char *name, int access, int share, void *sa, int disposition, int flags, void *tmpl) {
    char *path = unix_path(name);
    int fd = open(path, O_WRONLY | O_NOCTTY | O_APPEND);
    free(path);
    return fd < 0 ? -1 : fd;
}

int GetCommState(intptr_t h, void *dcb) { return h >= 0; }
int SetCommState(intptr_t h, void *dcb) { return h >= 0; }
int GetCommTimeouts(intptr_t h, void *t) { return h >= 0; }
int SetCommTimeouts(intptr_t h, void *t) { return h >= 0; }

int WriteFile(intptr_t h, const void *buf, int n, int *written, void *ovl) {
    ssize_t w = write((int)h, buf, n);
    if (written) *written = w < 0 ? 0 : (int)w;
    return w == n;
}

int CloseHandle(intptr_t h) { return close((int)h) == 0; }
