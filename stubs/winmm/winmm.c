/* Stand-in for Windows' winmm.dll (the MCI sound device layer), which is not to be had here.
 * Built as libwinmm.so beside cwar.exe, where Mono finds it for "winmm.dll". It keeps the
 * aliases that cwar opens and names on standard error each file it is told to play; there is no
 * sound device, so nothing is heard. It handles only the commands cwar sends: open, play, stop
 * and close. */
#include <stdio.h>
#include <string.h>
#include <unistd.h>

#define MCIERR_UNRECOGNIZED_COMMAND 261
#define MCIERR_INVALID_DEVICE_NAME 263
#define MCIERR_FILE_NOT_FOUND 275
#define MCIERR_OUT_OF_MEMORY 264
#define MCIERR_DUPLICATE_ALIAS 289

#define SLOTS 16

static struct { char alias[64]; char path[1024]; } open_sounds[SLOTS];

static int find(const char *alias)
{
    for (int i = 0; i < SLOTS; i++)
        if (open_sounds[i].alias[0] && strcmp(open_sounds[i].alias, alias) == 0)
            return i;
    return -1;
}

/* open "<path>" alias <name> */
static int open_sound(const char *args)
{
    char path[1024], alias[64];
    if (sscanf(args, " \"%1023[^\"]\" alias %63s", path, alias) != 2)
        return MCIERR_UNRECOGNIZED_COMMAND;
    for (char *c = path; *c; c++)
        if (*c == '\\')
            *c = '/';
    if (access(path, R_OK) != 0)
        return MCIERR_FILE_NOT_FOUND;
    if (find(alias) >= 0)
        return MCIERR_DUPLICATE_ALIAS;
    int free_slot;
    for (free_slot = 0; free_slot < SLOTS && open_sounds[free_slot].alias[0]; free_slot++)
        ;
    if (free_slot == SLOTS)
        return MCIERR_OUT_OF_MEMORY;
    strcpy(open_sounds[free_slot].alias, alias);
    strcpy(open_sounds[free_slot].path, path);
    return 0;
}

int mciSendStringA(const char *command, char *return_string, int return_length, int callback)
{
    char verb[16], alias[64];
    (void)return_string, (void)return_length, (void)callback;
    if (sscanf(command, "%15s", verb) != 1)
        return MCIERR_UNRECOGNIZED_COMMAND;
    const char *args = strstr(command, verb) + strlen(verb);
    if (strcmp(verb, "open") == 0)
        return open_sound(args);
    if (strcmp(verb, "play") != 0 && strcmp(verb, "stop") != 0 && strcmp(verb, "close") != 0)
        return MCIERR_UNRECOGNIZED_COMMAND;
    int slot = sscanf(args, "%63s", alias) == 1 ? find(alias) : -1;
    if (slot < 0)
        return MCIERR_INVALID_DEVICE_NAME;
    if (strcmp(verb, "play") == 0)
        fprintf(stderr, "winmm stand-in: play %s\n", open_sounds[slot].path);
    else if (strcmp(verb, "close") == 0)
        open_sounds[slot].alias[0] = '\0';
    return 0;
}
