/*
 * Stand-in for the chat client's helper library (vzdapiold.dll / vzdapi.dll).
 * The real chat client and its Windows DLL can't be had here; this plays the client on a
 * plain-text chat transcript so that the cards can run. Built as libvzdapiold.so and
 * libvzdapi.so (see README.md). Settings, read at each call:
 *   VZ_CHAT     the transcript file; the client is running while it exists
 *   VZ_AVATARS  the avatars logged in, comma-separated, in login order
 *   VZ_BUTTONS  the client's active button numbers, comma-separated
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

static int chosen_window = 0;

static const char *setting(const char *name)
{
    const char *value = getenv(name);
    return value ? value : "";
}

static int client_running(void)
{
    FILE *chat = fopen(setting("VZ_CHAT"), "rb");
    if (!chat)
        return 0;
    fclose(chat);
    return 1;
}

static char *copy_of(const char *text, size_t length)
{
    char *copy = malloc(length + 1);
    memcpy(copy, text, length);
    copy[length] = '\0';
    return copy;
}

/* Copies the n-th entry (1-based) of a comma-separated list into out; returns 0 past the end. */
static int list_entry(const char *list, int n, char *out, size_t size)
{
    const char *start = list;
    for (int i = 1; *start; i++) {
        const char *end = strchr(start, ',');
        size_t length = end ? (size_t)(end - start) : strlen(start);
        if (i == n) {
            if (length >= size)
                length = size - 1;
            memcpy(out, start, length);
            out[length] = '\0';
            return 1;
        }
        if (!end)
            break;
        start = end + 1;
    }
    return 0;
}

static int list_count(const char *list)
{
    char entry[256];
    int n = 0;
    while (list_entry(list, n + 1, entry, sizeof entry))
        n++;
    return n;
}

/*
 * Mono copies a VB string argument back from its buffer by the string's length in characters,
 * which cuts a UTF-8 text with non-ASCII characters inside a character and fails the call. Once
 * the line is written, such characters in the text's buffer are turned into '?' so that the copy
 * decodes; the cards pass the text of every call as a temporary string, which is then dropped.
 */
static int append_line(const char *prefix, const char *name, char *text)
{
    if (!client_running())
        return 0;
    FILE *chat = fopen(setting("VZ_CHAT"), "ab");
    if (!chat)
        return 0;
    fprintf(chat, "%s%s: %s\r\n", prefix, name, text);
    fclose(chat);
    for (char *c = text; *c; c++)
        if ((unsigned char)*c >= 0x80)
            *c = '?';
    return 1;
}

int DapiStart(const char *app_name)
{
    (void)app_name;
    return 1;
}

int DapiStop(void)
{
    return 1;
}

int DapiIsVZThere(void)
{
    return client_running();
}

char *DapiGetText(const char *buffer, int length, int timeout)
{
    (void)buffer;
    (void)timeout;
    FILE *chat = fopen(setting("VZ_CHAT"), "rb");
    if (!chat)
        return copy_of("", 0);
    fseek(chat, 0, SEEK_END);
    long size = ftell(chat);
    long skip = length >= 0 && size > length ? size - length : 0;
    fseek(chat, skip, SEEK_SET);
    char *text = malloc((size_t)(size - skip) + 1);
    size_t got = fread(text, 1, (size_t)(size - skip), chat);
    text[got] = '\0';
    fclose(chat);
    return text;
}

int DapiSpeak(char *text, int timeout)
{
    (void)timeout;
    const char *avatars = setting("VZ_AVATARS");
    int window = chosen_window ? chosen_window : list_count(avatars);
    char avatar[256];
    if (!list_entry(avatars, window, avatar, sizeof avatar))
        return 0;
    return append_line("", avatar, text);
}

int DapiESP(const char *avatar, char *text, int timeout)
{
    (void)timeout;
    return append_line("ESP to ", avatar, text);
}

int DapiIsButtonActive(short button)
{
    char entry[32];
    for (int n = 1; list_entry(setting("VZ_BUTTONS"), n, entry, sizeof entry); n++)
        if (atoi(entry) == button)
            return 1;
    return 0;
}

int DapiSetVZWindow(int window)
{
    if (window < 0 || window > list_count(setting("VZ_AVATARS")))
        return 0;
    chosen_window = window;
    return 1;
}

/* Slot n is 8 characters starting at 1 + 9 (n - 1): each name padded to 8, then a space. */
char *DapiGetVZWindowList(const char *buffer, int length, int timeout)
{
    (void)buffer;
    (void)length;
    (void)timeout;
    const char *avatars = setting("VZ_AVATARS");
    int count = list_count(avatars);
    char *list = malloc((size_t)count * 9 + 1);
    char avatar[256];
    list[0] = '\0';
    for (int n = 1; n <= count; n++) {
        list_entry(avatars, n, avatar, sizeof avatar);
        sprintf(list + strlen(list), n < count ? "%-8.8s " : "%-8.8s", avatar);
    }
    return list;
}
