/* Stand-in for shell32.dll's ShellExecuteA, which only Windows has; Module1 declares it and the
   help menu (MRefWay_Click) calls it. Mapped by the dllmap in src/App.config. It turns the path's
   backslashes into slashes, answers 2 (file not found) when the file is not there, else opens it
   with xdg-open in the background and answers 42 (above 32: success). */
#include <stdlib.h>
#include <string.h>
#include <unistd.h>
#include <sys/wait.h>

int ShellExecuteA(int hwnd, const char *operation, const char *file, const char *parameters,
                  const char *directory, int show)
{
    char *path, *p;
    pid_t pid;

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
    pid = fork();
    if (pid == 0) {
        /* The grandchild runs xdg-open, so the program neither waits for it nor leaves a zombie. */
        if (fork() == 0)
            execlp("xdg-open", "xdg-open", path, (char *)NULL);
        _exit(0);
    }
    if (pid > 0)
        waitpid(pid, NULL, 0);
    free(path);
    return pid > 0 ? 42 : 0;
}
