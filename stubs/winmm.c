/* Stand-in for winmm.dll's mciSendStringA, the only member akbCalendar calls: it stands in for
 * the sound device and plays nothing. Each command goes to standard error with its answer.
 * "open" answers 0 when its file is there, else MCI's file-not-found code; the rest answer 0.
 * Built into libwinmm.so, which Mono loads for Lib "winmm.dll" when this folder is on
 * LD_LIBRARY_PATH. */
#include <stdio.h>
#include <string.h>
#include <unistd.h>

#define MCIERR_FILE_NOT_FOUND 275

int mciSendStringA(const char *command, char *returnString, int returnLength, int callback)
{
    char path[4096];
    const char *start, *end;
    size_t length, i;
    int answer = 0;

    if (strncmp(command, "open ", 5) == 0) {
        start = command + 5;
        while (*start == ' ')
            start++;
        if (*start == '"')
            end = strchr(++start, '"');
        else
            end = strchr(start, ' ');
        length = end ? (size_t)(end - start) : strlen(start);
        if (length >= sizeof path)
            length = sizeof path - 1;
        /* A Windows path: a backslash separates folders. */
        for (i = 0; i < length; i++)
            path[i] = start[i] == '\\' ? '/' : start[i];
        path[length] = '\0';
        if (access(path, F_OK) != 0)
            answer = MCIERR_FILE_NOT_FOUND;
    }
    fprintf(stderr, "mciSendString: %s -> %d\n", command, answer);
    return answer;
}
