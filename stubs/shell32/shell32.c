/* Stand-in for Windows' shell32 ShellExecuteA, as frmPrintInvoice declares it (Mono loads
   libshell32.so for "shell32.dll"): the verb "print" sends the file to the default CUPS queue
   with lp, any other verb hands it to xdg-open; the Windows path's backslashes become slashes.
   Returns above 32 on success, as ShellExecute does. */
#include <string.h>
#include <unistd.h>
#include <sys/wait.h>

int ShellExecuteA(int hwnd, const char *verb, const char *file, const char *params, const char *dir, int show)
{
    char path[4096], *p;
    strncpy(path, file, sizeof path - 1); path[sizeof path - 1] = 0;
    for (p = path; *p; p++) if (*p == '\\') *p = '/';
    char *argv[] = { (verb && strcmp(verb, "print") == 0) ? "lp" : "xdg-open", path, NULL };
    int status;
    pid_t pid = fork();
    if (pid == 0) { execvp(argv[0], argv); _exit(127); }
    if (pid < 0 || waitpid(pid, &status, 0) < 0) return 0;
    return WIFEXITED(status) && WEXITSTATUS(status) == 0 ? 42 : 2;
}
