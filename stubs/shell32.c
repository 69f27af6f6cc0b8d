/* Stand-in for shell32.dll's ShellExecuteA, a Windows DLL not to be had here: Mono loads this
 * libshell32.so for the Declare in Module1. It shows what it was asked to open and answers
 * success (above 32); the user's mail program and browser are not rebuilt. */
#include <stdio.h>

int ShellExecuteA(int hwnd, const char *operation, const char *file, const char *parameters,
                  const char *directory, int show)
{
    printf("ShellExecute %s %s\n", operation ? operation : "(default)", file ? file : "");
    fflush(stdout);
    return 42;
}
