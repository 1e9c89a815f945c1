/* Stand-ins for the Windows DLL functions that Agenda Mujer declares. Built by gcc into
 * libwinmm.so, libshell32.so, libuser32.so and libkernel32.so beside Project1.exe, where Mono
 * looks for "winmm.dll", "shell32.dll", "user32" and "kernel32".
 *   mciExecute        the sound device's plain stand-in: logs the MCI command, answers success.
 *   ShellExecuteA     the Windows shell's stand-in: logs the verb and file; more than 32 when the
 *                     file is there, 2 (file not found) when it is not.
 *   GetDesktopWindow  a non-zero handle.
 *   GetShortPathNameA a Linux path has no 8.3 form: the short path is the long one. */
#include <stdio.h>
#include <string.h>
#include <unistd.h>

long mciExecute(const char *command)
{
    fprintf(stderr, "mciExecute: %s\n", command);
    return 1;
}

int ShellExecuteA(int hwnd, const char *operation, const char *file, const char *parameters,
                  const char *directory, int show)
{
    fprintf(stderr, "ShellExecute: %s %s\n", operation ? operation : "open", file);
    return access(file, F_OK) == 0 ? 42 : 2;
}

int GetDesktopWindow(void)
{
    return 1;
}

/* The caller's string is as long as the path, and the marshaller gives it room for the
 * terminator: the path is copied when it fits, else the size it needs is returned. */
int GetShortPathNameA(const char *longPath, char *shortPath, int shortBufferSize)
{
    int length = (int)strlen(longPath);
    if (length > shortBufferSize)
        return length + 1;
    memcpy(shortPath, longPath, length + 1);
    return length;
}
