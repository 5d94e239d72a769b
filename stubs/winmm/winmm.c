/* Stand-in for Windows' winmm.dll, which this machine can't have. Mono loads it as libwinmm.so.
   mciSendString keeps track of the aliases that the program opens, as MCI does, and plays
   nothing: it writes each command and its result on one line to standard error. */
#include <stdio.h>
#include <string.h>
#include <unistd.h>

#define MCIERR_UNRECOGNIZED_COMMAND 261
#define MCIERR_INVALID_DEVICE_NAME 263
#define MCIERR_FILE_NOT_FOUND 275
#define MCIERR_DUPLICATE_ALIAS 289
#define MAX_ALIASES 16

static char aliases[MAX_ALIASES][64];

static int find_alias(const char *name)
{
    for (int i = 0; i < MAX_ALIASES; i++)
        if (aliases[i][0] && strcmp(aliases[i], name) == 0) return i;
    return -1;
}

/* open "file" [type T] alias NAME */
static int open_device(const char *args)
{
    char path[1024], *p = path;
    const char *end, *alias;
    if (*args != '"' || (end = strchr(args + 1, '"')) == NULL || end - args > (long)sizeof path)
        return MCIERR_UNRECOGNIZED_COMMAND;
    for (const char *c = args + 1; c < end; c++) *p++ = *c == '\\' ? '/' : *c;
    *p = '\0';
    if ((alias = strstr(end, " alias ")) == NULL) return MCIERR_UNRECOGNIZED_COMMAND;
    alias += 7;
    if (access(path, F_OK) != 0) return MCIERR_FILE_NOT_FOUND;
    if (find_alias(alias) >= 0) return MCIERR_DUPLICATE_ALIAS;
    for (int i = 0; i < MAX_ALIASES; i++)
        if (!aliases[i][0]) {
            snprintf(aliases[i], sizeof aliases[i], "%s", alias);
            return 0;
        }
    return MCIERR_DUPLICATE_ALIAS;
}

/* seek NAME to 0, play NAME, stop NAME, close NAME */
static int device_command(const char *verb, const char *args)
{
    char name[64];
    int i;
    sscanf(args, "%63s", name);
    if ((i = find_alias(name)) < 0) return MCIERR_INVALID_DEVICE_NAME;
    if (strcmp(verb, "close") == 0) aliases[i][0] = '\0';
    return 0;
}

int mciSendString(const char *command, char *buffer, int bufferSize, void *hwndCallback)
{
    int result;
    (void)hwndCallback;
    if (buffer && bufferSize > 0) buffer[0] = '\0';
    if (strncmp(command, "open ", 5) == 0)
        result = open_device(command + 5);
    else if (strncmp(command, "seek ", 5) == 0 || strncmp(command, "play ", 5) == 0 || strncmp(command, "stop ", 5) == 0)
        result = device_command("", command + 5);
    else if (strncmp(command, "close ", 6) == 0)
        result = device_command("close", command + 6);
    else
        result = MCIERR_UNRECOGNIZED_COMMAND;
    fprintf(stderr, "mciSendString: %s -> %d\n", command, result);
    return result;
}
