/* Stand-in for shell32.dll, which is not to be had here: ShellExecuteA hands the file to the
 * desktop's opener, xdg-open, and returns at once as the shell does. xdg-open takes no
 * parameters, so lpParameters and lpDirectory are not used. */
#include <stdlib.h>
#include <sys/wait.h>
#include <unistd.h>

int ShellExecuteA(int hwnd, const char *lpOperation, const char *lpFile, const char *lpParameters,
                  const char *lpDirectory, int nShowCmd)
{
    pid_t pid;
    int status;

    if (lpFile == NULL || *lpFile == '\0')
        return 2; /* file not found */
    pid = fork();
    if (pid < 0)
        return 0;
    if (pid == 0) {
        /* The opener runs in a grandchild, so nothing is left to wait for. */
        if (fork() == 0) {
            execlp("xdg-open", "xdg-open", lpFile, (char *)NULL);
            _exit(127);
        }
        _exit(0);
    }
    waitpid(pid, &status, 0);
    return 42; /* above 32: started */
}
