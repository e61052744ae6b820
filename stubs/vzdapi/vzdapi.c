/* Stand-in for vzdapiold.dll, the DAPI of the VZones chat client: a Windows DLL of a host
 * program that can't be had here. It is not the client; it plays it from files that the user
 * writes, read anew at each call:
 *   VZDAPI_CHAT    the chat text (vzchat.txt): DapiGetText, DapiIsVZThere
 *   VZDAPI_WINDOWS the avatar window list (vzwindows.txt): DapiGetVZWindowList
 *   VZDAPI_BUTTONS active button numbers, comma-separated (none): DapiIsButtonActive
 *   VZDAPI_SAID    the file (vzsaid.txt) to which each start, stop, window, speak and ESP call
 *                  appends one line.
 * Built with cc -shared -fPIC into libvzdapiold.so beside GetAClueCard.exe. */
#include <stdarg.h>
#include <stdio.h>
#include <stdlib.h>
#include <unistd.h>

static const char *setting(const char *name, const char *unset)
{
    const char *value = getenv(name);
    return value && *value ? value : unset;
}

/* The file's text, at most limit - 1 bytes, in malloc'd memory (the caller's runtime frees it);
 * "" where the file is missing. */
static char *file_text(const char *path, int limit)
{
    FILE *file = fopen(path, "rb");
    long size = 0;
    char *text;
    if (file && fseek(file, 0, SEEK_END) == 0)
        size = ftell(file);
    if (size < 0)
        size = 0;
    if (limit > 0 && size > limit - 1)
        size = limit - 1;
    text = malloc(size + 1);
    if (file) {
        rewind(file);
        size = fread(text, 1, size, file);
        fclose(file);
    }
    text[size] = '\0';
    return text;
}

static void say(const char *format, ...)
{
    FILE *file = fopen(setting("VZDAPI_SAID", "vzsaid.txt"), "ab");
    va_list args;
    if (!file)
        return;
    va_start(args, format);
    vfprintf(file, format, args);
    va_end(args);
    fputc('\n', file);
    fclose(file);
}

/* Mono copies a Declare's String argument back after the call, reading one byte a character:
 * UTF-8 text with non-ASCII characters is rewritten one byte a character, '?' for each of them. */
static void one_byte_a_character(char *text)
{
    unsigned char *from = (unsigned char *)text, *to = from;
    if (!text)
        return;
    while (*from) {
        if (*from < 0x80) {
            *to++ = *from++;
            continue;
        }
        *to++ = '?';
        for (from++; (*from & 0xC0) == 0x80; from++)
            ;
    }
    *to = '\0';
}

int DapiStart(char *app_name)
{
    say("Start %s", app_name);
    one_byte_a_character(app_name);
    return 1;
}

int DapiStop(void)
{
    say("Stop");
    return 1;
}

int DapiIsVZThere(void)
{
    return access(setting("VZDAPI_CHAT", "vzchat.txt"), F_OK) == 0;
}

char *DapiGetText(char *buffer, int length, int timeout)
{
    return file_text(setting("VZDAPI_CHAT", "vzchat.txt"), length);
}

char *DapiGetVZWindowList(char *buffer, int length, int timeout)
{
    return file_text(setting("VZDAPI_WINDOWS", "vzwindows.txt"), length);
}

int DapiSetVZWindow(int window)
{
    say("Window %d", window);
    return 1;
}

int DapiSpeak(char *text, int timeout)
{
    say("Speak %s", text);
    one_byte_a_character(text);
    return 1;
}

int DapiESP(char *avatar, char *text, int timeout)
{
    say("ESP %s %s", avatar, text);
    one_byte_a_character(avatar);
    one_byte_a_character(text);
    return 1;
}

int DapiIsButtonActive(short button)
{
    const char *list = setting("VZDAPI_BUTTONS", "");
    char *end;
    while (*list) {
        long number = strtol(list, &end, 10);
        if (end != list && number == button)
            return 1;
        list = *end ? end + 1 : end;
    }
    return 0;
}
