/* Stand-in for the user32 functions that API.vb declares, for Mono, where
 * user32 can't be had: MessageBeep has no speaker to sound, and GetSystemMenu
 * and AppendMenuA have no window manager's menu to change. Each answers as the
 * real one does on success. */
int MessageBeep(unsigned type) { return 1; }

int GetSystemMenu(int window, int revert) { return window; }

int AppendMenuA(int menu, int flags, int id, const char *text) { return menu != 0; }
