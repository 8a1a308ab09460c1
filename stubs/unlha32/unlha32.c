/* Stand-in for unlha32.dll (a Windows DLL): the one function the programs call, Unlha, for the
 * command "e <archive> <outdir>". It hands the archive to Debian's lhasa (lha) and writes each
 * member where Windows would, at outdir followed by the member's name: on Linux one flat file
 * name in the working directory, as the programs' other paths are. Returns 0 on success. */
#define _GNU_SOURCE
#include <dirent.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/wait.h>
#include <unistd.h>

int Unlha(void *hwnd, char *cmd, char *out, int size)
{
    char mode[16], arc[1024], dir[1024] = "", tmp[] = ".unlha32XXXXXX", opt[1100];
    (void)hwnd;
    if (cmd == NULL || sscanf(cmd, "%15s %1023s %1023s", mode, arc, dir) < 2 || strcmp(mode, "e") != 0)
        return 1;
    if (mkdtemp(tmp) == NULL)
        return 1;
    snprintf(opt, sizeof opt, "-xqw=%s", tmp);
    pid_t pid = fork();
    if (pid == 0) {
        execlp("lha", "lha", opt, arc, (char *)NULL);
        _exit(127);
    }
    int status = 1;
    waitpid(pid, &status, 0);
    DIR *d = opendir(tmp);
    struct dirent *e;
    int n = 0;
    while (d != NULL && (e = readdir(d)) != NULL) {
        char from[2400], to[2400];
        if (e->d_name[0] == '.')
            continue;
        snprintf(from, sizeof from, "%s/%s", tmp, e->d_name);
        snprintf(to, sizeof to, "%s%s", dir, e->d_name);
        if (rename(from, to) == 0)
            n++;
    }
    if (d != NULL)
        closedir(d);
    rmdir(tmp);
    if (out != NULL && size > 0)
        snprintf(out, size, "%d file(s) extracted", n);
    return (WIFEXITED(status) && WEXITSTATUS(status) == 0 && n > 0) ? 0 : 1;
}
