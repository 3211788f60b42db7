/* Stand-in for MAPI32.DLL, the mail client behind Simple MAPI (a host program, see README.md,
   Stand-ins). MAPISendMail takes the message as the mail client would and, in place of opening a
   compose window, writes it as an .eml file (attachments in base64) into the folder named by
   ZALNETRA_MAIL_DIR, or $HOME/ZalneTraMail when that is not set. */
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <time.h>
#include <unistd.h>
#include <sys/stat.h>

typedef uint32_t ULONG;  /* Simple MAPI's ULONG is 32 bits, also on 64-bit systems */

typedef struct {
    ULONG ulReserved, ulRecipClass;
    char *lpszName, *lpszAddress;
    ULONG ulEIDSize;
    void *lpEntryID;
} MapiRecipDesc;

typedef struct {
    ULONG ulReserved, flFlags, nPosition;
    char *lpszPathName, *lpszFileName;
    void *lpFileType;
} MapiFileDesc;

typedef struct {
    ULONG ulReserved;
    char *lpszSubject, *lpszNoteText, *lpszMessageType, *lpszDateReceived, *lpszConversationID;
    ULONG flFlags;
    MapiRecipDesc *lpOriginator;
    ULONG nRecipCount;
    MapiRecipDesc *lpRecips;
    ULONG nFileCount;
    MapiFileDesc *lpFiles;
} MapiMessage;

#define MAPI_E_FAILURE 2
#define MAPI_E_ATTACHMENT_NOT_FOUND 11

static const char b64[] = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789+/";

static void base64(FILE *out, const unsigned char *s, size_t n, int wrap)
{
    for (size_t i = 0; i < n; i += 3) {
        ULONG v = s[i] << 16 | (i + 1 < n ? s[i + 1] << 8 : 0) | (i + 2 < n ? s[i + 2] : 0);
        fputc(b64[v >> 18 & 63], out);
        fputc(b64[v >> 12 & 63], out);
        fputc(i + 1 < n ? b64[v >> 6 & 63] : '=', out);
        fputc(i + 2 < n ? b64[v & 63] : '=', out);
        if (wrap && ((i / 3 + 1) % 19 == 0 || i + 3 >= n)) fputs("\r\n", out);
    }
}

static void recipients(FILE *out, const MapiMessage *m, ULONG cls, const char *header)
{
    int first = 1;
    for (ULONG i = 0; i < m->nRecipCount; i++) {
        const MapiRecipDesc *r = &m->lpRecips[i];
        if (r->ulRecipClass != cls) continue;
        const char *a = r->lpszAddress && *r->lpszAddress ? r->lpszAddress : r->lpszName;
        if (a && strncmp(a, "SMTP:", 5) == 0) a += 5;
        fprintf(out, "%s%s", first ? header : ", ", a ? a : "");
        first = 0;
    }
    if (!first) fputs("\r\n", out);
}

ULONG MAPISendMail(uintptr_t lhSession, uintptr_t ulUIParam, MapiMessage *m, ULONG flFlags, ULONG ulReserved)
{
    char dir[1024], path[1200];
    const char *d = getenv("ZALNETRA_MAIL_DIR");
    if (d && *d) snprintf(dir, sizeof dir, "%s", d);
    else snprintf(dir, sizeof dir, "%s/ZalneTraMail", getenv("HOME") ? getenv("HOME") : ".");
    mkdir(dir, 0777);
    static int sent;
    snprintf(path, sizeof path, "%s/mail-%ld-%d-%d.eml", dir, (long)time(NULL), (int)getpid(), ++sent);
    FILE *out = fopen(path, "wb");
    if (!out) return MAPI_E_FAILURE;

    fputs("From: ZalneTra\r\n", out);
    recipients(out, m, 1, "To: ");
    recipients(out, m, 2, "Cc: ");
    const char *subject = m->lpszSubject ? m->lpszSubject : "";
    fputs("Subject: =?utf-8?B?", out);
    base64(out, (const unsigned char *)subject, strlen(subject), 0);
    fputs("?=\r\nMIME-Version: 1.0\r\nContent-Type: multipart/mixed; boundary=\"ZalneTraPart\"\r\n\r\n", out);
    fprintf(out, "--ZalneTraPart\r\nContent-Type: text/plain; charset=utf-8\r\n\r\n%s\r\n",
            m->lpszNoteText ? m->lpszNoteText : "");

    for (ULONG i = 0; i < m->nFileCount; i++) {
        const MapiFileDesc *f = &m->lpFiles[i];
        FILE *in = fopen(f->lpszPathName, "rb");
        if (!in) { fclose(out); remove(path); return MAPI_E_ATTACHMENT_NOT_FOUND; }
        fseek(in, 0, SEEK_END);
        long n = ftell(in);
        rewind(in);
        unsigned char *buf = malloc(n > 0 ? n : 1);
        size_t got = fread(buf, 1, n, in);
        fclose(in);
        const char *name = f->lpszFileName && *f->lpszFileName ? f->lpszFileName : strrchr(f->lpszPathName, '/');
        name = name ? (*name == '/' ? name + 1 : name) : f->lpszPathName;
        fprintf(out, "--ZalneTraPart\r\nContent-Type: application/octet-stream; name=\"%s\"\r\n"
                "Content-Transfer-Encoding: base64\r\nContent-Disposition: attachment; filename=\"%s\"\r\n\r\n", name, name);
        base64(out, buf, got, 1);
        free(buf);
    }
    fputs("--ZalneTraPart--\r\n", out);
    fclose(out);
    return 0;
}
