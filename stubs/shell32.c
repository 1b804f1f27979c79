/* Stand-in for Windows' shell32.dll, whose ShellExecuteA Form1.vb declares: built as libshell32.so,
   it hands the file or URL to the desktop's opener, xdg-open, started without waiting for it.
   Like ShellExecute it returns a value above 32 when the opener was started, else 2. */
#include <spawn.h>
#include <stdint.h>
#include <sys/wait.h>
#include <unistd.h>

extern char **environ;

intptr_t ShellExecuteA(void *hwnd, const char *operation, const char *file, const char *parameters,
                       const char *directory, int show)
{
    pid_t child;
    int status;
    char *argv[] = { "xdg-open", (char *)file, NULL };

    if (file == NULL || *file == '\0')
        return 2;
    /* A child starts the opener and exits at once, so the opener is nobody's to wait for. */
    child = fork();
    if (child == 0)
        _exit(posix_spawnp(NULL, "xdg-open", NULL, NULL, argv, environ) == 0 ? 0 : 1);
    if (child < 0 || waitpid(child, &status, 0) != child || !WIFEXITED(status) || WEXITSTATUS(status) != 0)
        return 2;
    return 42;
}
