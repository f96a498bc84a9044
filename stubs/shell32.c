/* Stand-in for shell32.dll's ShellExecuteA, which only Windows has; Module1 declares it and the
   help menu (MRefWay_Click) calls it. Mapped by the dllmap in src/App.config. It turns the path's
   backslashes into slashes, answers 2 (file not found) when the file is not there, else opens it
   with xdg-open in the background and answers 42 (above 32: success). */
#include <spawn.h>
#include <stdlib.h>
#include <string.h>
#include <unistd.h>
#include <sys/wait.h>

extern char **environ;

int ShellExecuteA(int hwnd, const char *operation, const char *file, const char *parameters,
                  const char *directory, int show)
{
    char *path, *p;
    char *argv[6];
    pid_t pid;
    int failed;

    if (file == NULL)
        return 2;
    path = strdup(file);
    for (p = path; *p; p++)
        if (*p == '\\')
            *p = '/';
    if (access(path, F_OK) != 0) {
        free(path);
        return 2;
    }
    /* sh starts xdg-open in the background and ends at once, so nothing is left to wait for. */
    argv[0] = "sh";
    argv[1] = "-c";
    argv[2] = "xdg-open \"$1\" >/dev/null 2>&1 &";
    argv[3] = "sh";
    argv[4] = path;
    argv[5] = NULL;
    failed = posix_spawnp(&pid, "sh", NULL, NULL, argv, environ);
    if (!failed)
        waitpid(pid, NULL, 0);
    free(path);
    return failed ? 0 : 42;
}
