/*
 * Stand-in for the World Client's vzdapi.dll, which is a Windows DLL of another program and can't
 * be had here. Mono's P/Invoke loads it for "vzdapi.dll" when it is built as libvzdapi.so.
 *
 * The world's chat is a file: the client counts as running while the environment variable
 * VZDAPI_CHAT names a file, and DapiSpeak appends the text it is given to that file as one line.
 * Only the four functions that Express It calls are here.
 */
#include <stdio.h>
#include <stdlib.h>

static const char *chat_file(void)
{
    const char *path = getenv("VZDAPI_CHAT");
    return (path != NULL && path[0] != '\0') ? path : NULL;
}

int DapiIsVZThere(void)
{
    return chat_file() != NULL;
}

int DapiStart(const char *app_name)
{
    (void)app_name;
    return DapiIsVZThere();
}

int DapiStop(void)
{
    return 0;
}

int DapiSpeak(const char *text, int timeout)
{
    const char *path = chat_file();
    FILE *chat;
    (void)timeout;
    if (path == NULL || (chat = fopen(path, "a")) == NULL)
        return 0;
    fprintf(chat, "%s\n", text);
    return fclose(chat) == 0;
}
