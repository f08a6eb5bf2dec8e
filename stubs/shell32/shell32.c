/*
 * Stand-in for Windows' shell32.dll on Linux, where Mono loads it as libshell32.so for
 * AsToyBox's DllImport("shell32.dll"). It holds FindExecutable only, the one function the
 * program calls (FunctionFindExecutablePath.vb): it answers the program that opens a file.
 * An executable file is opened by itself, so its path is the answer; a missing file answers
 * SE_ERR_FNF and a file that no program opens SE_ERR_NOASSOC, the real function's failure
 * codes (32 or less). A "\" in the path is read as "/", as MONO_IOMAP=all does for the program.
 */
#include <stdio.h>
#include <string.h>
#include <sys/stat.h>
#include <unistd.h>

#define SE_ERR_FNF 2
#define SE_ERR_NOASSOC 31
#define FOUND 33
#define RESULT_SIZE 260 /* MAX_PATH, the caller's StringBuilder(260) */

int FindExecutable(const char *file, const char *directory, char *result)
{
    char path[4096];
    struct stat status;
    size_t i;

    result[0] = '\0';
    if (file == NULL || file[0] == '\0')
        return SE_ERR_FNF;
    if (directory != NULL && directory[0] != '\0' && file[0] != '/' && file[0] != '\\')
        snprintf(path, sizeof path, "%s/%s", directory, file);
    else
        snprintf(path, sizeof path, "%s", file);
    for (i = 0; path[i] != '\0'; i++)
        if (path[i] == '\\')
            path[i] = '/';

    if (stat(path, &status) != 0)
        return SE_ERR_FNF;
    if (!S_ISREG(status.st_mode) || access(path, X_OK) != 0)
        return SE_ERR_NOASSOC;
    snprintf(result, RESULT_SIZE, "%s", path);
    return FOUND;
}
