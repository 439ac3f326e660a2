/* Stand-in for user32.dll with the chat client running: the chat client can't be had here, so this
 * is that client with one open room, kept in plain text files in the folder that CHATROOM names
 * (read afresh on each call, so lines appended while the bot runs are seen on its next tick):
 *   room.txt   the room's name (its window caption is the name with the client's suffix)
 *   chat.txt   the room's chat, one line a line
 *   users.txt  the room's user list, one nick a line
 *   nick.txt   the bot's own nick
 * It answers only the user32 functions and messages the bot sends, with fixed window handles.
 * Build: make -C stubs/user32 (gives libuser32.so; put its folder on LD_LIBRARY_PATH). */
#include <ctype.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

enum { ROOM = 0x101, SPLITTER, READ_BOX, SEND_BOX, USER_LIST };
enum { WM_SETTEXT = 0x0C, WM_KEYDOWN = 0x100, WM_COMMAND = 0x111, VK_RETURN = 0x0D,
       EM_GETLINECOUNT = 0xBA, EM_GETLINE = 0xC4, LB_SETCURSEL = 0x186, LB_FINDSTRINGEXACT = 0x1A2 };
/* The room window's menu commands, as Form1 names them (RoomCmd...). */
enum { CMD_BOUNCE = 40001, CMD_REDDOT, CMD_ENABLE_JOIN, CMD_LOCK_MIC, CMD_UNLOCK_MIC,
       CMD_REMOVE_HANDS, CMD_REMOVE_MICS, CMD_GIVE_MICS, CMD_ADMIN_CONSOLE };

static const struct { intptr_t hwnd, parent; const char *cls; } windows[] = {
    { ROOM, 0, "ChatRoomWindow" },   { SPLITTER, ROOM, "SplitterPane" },
    { USER_LIST, ROOM, "UserListBox" }, { READ_BOX, SPLITTER, "RichEditBox" },
    { SEND_BOX, SPLITTER, "RichEditBox" } };
#define NWINDOWS (sizeof windows / sizeof windows[0])

static char pending[65536]; /* the send box's text, set by WM_SETTEXT */
static char selected[256];  /* the nick selected in the user list */

static char *path(const char *name) {
    static char p[4096];
    const char *dir = getenv("CHATROOM");
    snprintf(p, sizeof p, "%s/%s", dir ? dir : ".", name);
    return p;
}

/* The whole file, or NULL when it isn't there; the caller frees it. */
static char *slurp(const char *name) {
    FILE *f = fopen(path(name), "rb");
    if (!f) return NULL;
    size_t cap = 4096, n = 0, r;
    char *s = malloc(cap);
    while ((r = fread(s + n, 1, cap - n - 1, f)) > 0)
        if ((n += r) + 1 >= cap) s = realloc(s, cap *= 2);
    fclose(f);
    s[n] = 0;
    return s;
}

/* Line k of s (zero-based, without its line end), or NULL past the last line. */
static const char *line_of(const char *s, int k, size_t *len) {
    for (; k > 0 && s; k--) if ((s = strchr(s, '\n'))) s++;
    if (!s || k < 0) return NULL;
    *len = strcspn(s, "\n");
    if (*len && s[*len - 1] == '\r') (*len)--;
    return s;
}

static char *first_line(const char *name, char *out, size_t cap) {
    char *s = slurp(name);
    size_t len = 0;
    const char *l = s ? line_of(s, 0, &len) : NULL;
    snprintf(out, cap, "%.*s", (int)(l ? len : 0), l ? l : "");
    free(s);
    return out;
}

static void append_chat(const char *text) {
    char *s = slurp("chat.txt");
    FILE *f = fopen(path("chat.txt"), "ab");
    if (!f) { free(s); return; }
    if (s && *s && s[strlen(s) - 1] != '\n') fputc('\n', f);
    fprintf(f, "%s\n", text);
    fclose(f);
    free(s);
}

static void notice(const char *what) {
    char nick[256], line[1024];
    snprintf(line, sizeof line, "*** %s by %s.", what, first_line("nick.txt", nick, sizeof nick));
    append_chat(line);
}

/* The plain text of an RTF string (\par and \line end a line; tables and \* groups are left out).
 * Text that isn't RTF is kept as it is. */
static void rtf_to_text(const char *s, char *out, size_t cap) {
    size_t o = 0;
    int depth = 0, skip = 0;
    if (strncmp(s, "{\\rtf", 5)) { snprintf(out, cap, "%s", s); return; }
    while (*s && o + 1 < cap) {
        char c = *s++, word[32];
        if (c == '{') {
            depth++;
            if (!skip && *s == '\\' && (s[1] == '*' || !strncmp(s, "\\fonttbl", 8) || !strncmp(s, "\\colortbl", 9)
                                        || !strncmp(s, "\\stylesheet", 11) || !strncmp(s, "\\info", 5)))
                skip = depth;
            continue;
        }
        if (c == '}') { if (skip == depth) skip = 0; depth--; continue; }
        if (c == '\r' || c == '\n') continue;
        if (c == '\\') {
            if (*s == '\'' && isxdigit((unsigned char)s[1]) && isxdigit((unsigned char)s[2])) {
                char hex[3] = { s[1], s[2], 0 };
                c = (char)strtol(hex, NULL, 16);
                s += 3;
            } else if (isalpha((unsigned char)*s)) {
                int n = 0;
                while (isalpha((unsigned char)*s)) { if (n < 31) word[n++] = *s; s++; }
                word[n] = 0;
                if (*s == '-') s++;
                while (isdigit((unsigned char)*s)) s++;
                if (*s == ' ') s++;
                if (!strcmp(word, "par") || !strcmp(word, "line")) c = '\n';
                else if (!strcmp(word, "tab")) c = '\t';
                else continue;
            } else if (*s) {
                c = *s++;
                if (c != '\\' && c != '{' && c != '}') continue;
            }
        }
        if (!skip) out[o++] = c;
    }
    while (o && out[o - 1] == '\n') o--;
    out[o] = 0;
}

static void post_pending(void) {
    static char text[65536], line[66000];
    char nick[256];
    rtf_to_text(pending, text, sizeof text);
    snprintf(line, sizeof line, "%s: %s", first_line("nick.txt", nick, sizeof nick), text);
    append_chat(line);
}

static void room_command(int cmd) {
    char what[512];
    switch (cmd) {
    case CMD_BOUNCE: {
        char *users = slurp("users.txt");
        FILE *f = fopen(path("users.txt"), "wb");
        size_t len;
        const char *l;
        for (int k = 0; users && f && (l = line_of(users, k, &len)); k++)
            if (len && (len != strlen(selected) || strncasecmp(l, selected, len)))
                fprintf(f, "%.*s\n", (int)len, l);
        if (f) fclose(f);
        free(users);
        snprintf(what, sizeof what, "%s was bounced from the room", selected);
        break;
    }
    case CMD_REDDOT: snprintf(what, sizeof what, "%s was red-dotted", selected); break;
    case CMD_ENABLE_JOIN: snprintf(what, sizeof what, "Join and leave notices were turned on"); break;
    case CMD_LOCK_MIC: snprintf(what, sizeof what, "The mic was locked"); break;
    case CMD_UNLOCK_MIC: snprintf(what, sizeof what, "The mic was unlocked"); break;
    case CMD_REMOVE_HANDS: snprintf(what, sizeof what, "All hands were removed"); break;
    case CMD_REMOVE_MICS: snprintf(what, sizeof what, "All mics were removed"); break;
    case CMD_GIVE_MICS: snprintf(what, sizeof what, "Mics were given to all"); break;
    case CMD_ADMIN_CONSOLE: snprintf(what, sizeof what, "The admin console was opened"); break;
    default: return;
    }
    notice(what);
}

intptr_t FindWindowExA(intptr_t parent, intptr_t after, const char *cls, const char *title) {
    size_t i = 0;
    char name[256];
    (void)title;
    if (!*first_line("room.txt", name, sizeof name)) return 0; /* no room open */
    if (after) { while (i < NWINDOWS && windows[i].hwnd != after) i++; i++; }
    for (; i < NWINDOWS; i++)
        if (windows[i].parent == parent && (!cls || !strcmp(cls, windows[i].cls))) return windows[i].hwnd;
    return 0;
}

int GetWindowTextA(intptr_t hwnd, char *buf, int max) {
    char name[256];
    if (max <= 0) return 0;
    snprintf(buf, max, "%s", hwnd == ROOM ? strcat(first_line("room.txt", name, sizeof name - 16), " - Chat Room") : "");
    return (int)strlen(buf);
}

intptr_t SendMessageA(intptr_t hwnd, int msg, int wparam, intptr_t lparam) {
    if (hwnd == READ_BOX && (msg == EM_GETLINECOUNT || msg == EM_GETLINE)) {
        char *chat = slurp("chat.txt");
        intptr_t result = 1;
        size_t len = 0;
        const char *l;
        if (msg == EM_GETLINECOUNT) {
            for (const char *c = chat; c && (c = strchr(c, '\n')); c++) result++;
        } else if ((l = chat ? line_of(chat, wparam, &len) : NULL)) {
            unsigned char *buf = (unsigned char *)lparam;
            size_t cap = buf[0] | buf[1] << 8;
            result = (intptr_t)(len < cap ? len : cap);
            memcpy(buf, l, result);
        } else result = 0;
        free(chat);
        return result;
    }
    if (hwnd == SEND_BOX && msg == WM_SETTEXT) { snprintf(pending, sizeof pending, "%s", (const char *)lparam); return 1; }
    if (hwnd == SEND_BOX && msg == WM_KEYDOWN && wparam == VK_RETURN) { post_pending(); return 0; }
    if (hwnd == USER_LIST && msg == LB_FINDSTRINGEXACT) {
        char *users = slurp("users.txt");
        const char *l, *nick = (const char *)lparam;
        size_t len;
        int k = 0;
        while (users && (l = line_of(users, k, &len)) && (len != strlen(nick) || strncasecmp(l, nick, len))) k++;
        if (!users || !l) k = -1;
        free(users);
        return k;
    }
    if (hwnd == USER_LIST && msg == LB_SETCURSEL) {
        char *users = slurp("users.txt");
        size_t len;
        const char *l = users ? line_of(users, wparam, &len) : NULL;
        snprintf(selected, sizeof selected, "%.*s", (int)(l ? len : 0), l ? l : "");
        free(users);
        return l ? wparam : -1;
    }
    if (hwnd == ROOM && msg == WM_COMMAND) room_command(wparam & 0xFFFF);
    return 0;
}
