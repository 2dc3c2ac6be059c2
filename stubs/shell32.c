/* Stand-in for shell32.dll, a Windows library that can't be had here: only ShellExecuteA, the one
 * function Message.vb declares. Built into stubs/libshell32.so, which Mono loads for "shell32.dll"
 * when stubs/ is on LD_LIBRARY_PATH. It does the Open verb's work for a URL: it starts the browser
 * that BROWSER names, else xdg-open, on lpFile without waiting for it, and returns a value above
 * 32 when it started, or 2 (file not found) when nothing could be started. */
#include <spawn.h>
#include <stdint.h>
#include <stdlib.h>

extern char **environ;

intptr_t ShellExecuteA(intptr_t hWnd, const char *lpOperation, const char *lpFile,
                       const char *lpParameters, const char *lpDirectory, int nShowCmd)
{
    const char *browser = getenv("BROWSER");
    char *argv[] = {(char *)(browser && *browser ? browser : "xdg-open"), (char *)lpFile, NULL};
    pid_t pid;
    return posix_spawnp(&pid, argv[0], NULL, NULL, argv, environ) == 0 ? 42 : 2;
}
