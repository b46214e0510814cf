/* Stand-in for shell32's Shell_NotifyIconA, which Balloon.ShowBalloon calls, for
 * Mono, where shell32 can't be had: with no shell to show the balloon, it writes
 * the balloon's title and text to standard error. */
#include <stdio.h>

#define NIF_INFO 0x10

/* The layout of Balloon's NOTIFYICONDATA, ANSI. */
typedef struct {
    int cbSize;
    void *hwnd;
    int uID;
    int uFlags;
    void *uCallbackMessage;
    void *hIcon;
    char szTip[128];
    int dwState;
    int dwStateMask;
    char szInfo[256];
    int uTimeout;
    char szInfoTitle[64];
    int dwInfoFlags;
} NOTIFYICONDATA;

int Shell_NotifyIconA(int message, NOTIFYICONDATA *data) {
    if (!data || !(data->uFlags & NIF_INFO)) return 0;
    fprintf(stderr, "balloon: %s: %s\n", data->szInfoTitle, data->szInfo);
    fflush(stderr);
    return 1;
}
