/*
 * Stand-in for the Windows shell32/user32 entry points that TALLALOR declares (shell32
 * FindExecutable and ShellExecuteA, user32 GetDesktopWindow), for Mono: the <dllmap> entries in
 * TALLALOR.exe.config load this library in their place. A document or link is handed to the
 * program this machine has for it (xdg-mime, xdg-open), with the shell's return codes.
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <unistd.h>
#include <sys/wait.h>

#define SE_ERR_FNF     2    /* file not found */
#define SE_ERR_NOASSOC 31   /* no application for the document */
#define SE_OK          42   /* any value above 32 is success */

/* Prints the program this machine has for document or link $1 (empty, exit 1, when none). */
static const char *APP_OF =
    "case \"$1\" in\n"
    "  *://*|mailto:*) m=x-scheme-handler/${1%%:*} ;;\n"
    "  *) m=$(xdg-mime query filetype \"$1\" 2>/dev/null) || exit 1 ;;\n"
    "esac\n"
    "d=$(xdg-mime query default \"$m\" 2>/dev/null)\n"
    "[ -n \"$d\" ] || exit 1\n"
    "IFS=:\n"
    "for p in \"${XDG_DATA_HOME:-$HOME/.local/share}\" ${XDG_DATA_DIRS:-/usr/local/share:/usr/share}; do\n"
    "  f=\"$p/applications/$d\"\n"
    "  [ -f \"$f\" ] || continue\n"
    "  e=$(sed -n 's/^Exec=\"\\{0,1\\}\\([^\" ]*\\).*/\\1/p' \"$f\" | head -n 1)\n"
    "  command -v \"$e\" && exit 0\n"
    "done\n"
    "exit 1\n";

/* Runs the sh script with $1 = arg; its first output line goes to out. 0 when it succeeds. */
static int run_sh(const char *script, const char *arg, char *out, size_t size)
{
    int fd[2], status;
    ssize_t n = 0, r;
    pid_t pid;

    out[0] = '\0';
    if (pipe(fd) != 0) return -1;
    pid = fork();
    if (pid < 0) { close(fd[0]); close(fd[1]); return -1; }
    if (pid == 0) {
        dup2(fd[1], 1);
        close(fd[0]); close(fd[1]);
        execlp("sh", "sh", "-c", script, "sh", arg, (char *)NULL);
        _exit(127);
    }
    close(fd[1]);
    while ((size_t)n < size - 1 && (r = read(fd[0], out + n, size - 1 - n)) > 0) n += r;
    out[n] = '\0';
    out[strcspn(out, "\n")] = '\0';
    close(fd[0]);
    if (waitpid(pid, &status, 0) < 0) return -1;
    return (WIFEXITED(status) && WEXITSTATUS(status) == 0 && out[0] != '\0') ? 0 : -1;
}

/* File as a Linux path ("\" becomes "/"); the program passes no directory. */
static void make_path(const char *file, char *path, size_t size)
{
    char *p;

    snprintf(path, size, "%s", file);
    for (p = path; *p; p++) if (*p == '\\') *p = '/';
}

static int is_link(const char *file)
{
    return strstr(file, "://") != NULL || strncasecmp(file, "mailto:", 7) == 0;
}

/* The program for document lpFile goes into lpResult (the caller gives 255 characters and the end). */
int FindExecutable(const char *lpFile, const char *lpDirectory, char *lpResult)
{
    char path[4096];

    (void)lpDirectory;
    make_path(lpFile, path, sizeof path);
    if (access(path, F_OK) != 0) return SE_ERR_FNF;
    if (run_sh(APP_OF, path, lpResult, 256) != 0) return SE_ERR_NOASSOC;
    return SE_OK;
}

/* Opens document or link lpFile with the program this machine has for it, without waiting. */
int ShellExecuteA(int hwnd, const char *lpOperation, const char *lpFile, const char *lpParameters,
                  const char *lpDirectory, int nShowCmd)
{
    char path[4096], app[4096];
    pid_t pid;

    (void)hwnd; (void)lpOperation; (void)lpParameters; (void)lpDirectory; (void)nShowCmd;
    if (is_link(lpFile)) {
        snprintf(path, sizeof path, "%s", lpFile);
    } else {
        make_path(lpFile, path, sizeof path);
        if (access(path, F_OK) != 0) return SE_ERR_FNF;
    }
    if (run_sh(APP_OF, path, app, sizeof app) != 0) return SE_ERR_NOASSOC;

    /* xdg-open may wait for the program, so it runs in a grandchild of its own */
    pid = fork();
    if (pid < 0) return SE_ERR_NOASSOC;
    if (pid == 0) {
        if (fork() == 0) {
            setsid();
            execlp("xdg-open", "xdg-open", path, (char *)NULL);
            _exit(127);
        }
        _exit(0);
    }
    waitpid(pid, NULL, 0);
    return SE_OK;
}

int GetDesktopWindow(void)
{
    return 0;
}
