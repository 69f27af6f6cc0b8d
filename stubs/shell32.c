/* Stand-in for shell32.dll's ShellExecuteA, a Windows DLL not to be had here: Mono loads this
 * libshell32.so for the Declare in Module1. It shows what it was asked to open and answers
 * success (above 32); the user's mail program and browser are not rebuilt. A working directory
 * that does not exist fails the call, as in Windows: nothing is opened, and it answers
 * SE_ERR_PNF (3). */
#include <stdio.h>
#include <sys/stat.h>

int ShellExecuteA(int hwnd, const char *operation, const char *file, const char *parameters,
                  const char *directory, int show)
{
    struct stat folder;
    if (directory && *directory && (stat(directory, &folder) != 0 || !S_ISDIR(folder.st_mode)))
        return 3;
    printf("ShellExecute %s %s\n", operation ? operation : "(default)", file ? file : "");
    fflush(stdout);
    return 42;
}
