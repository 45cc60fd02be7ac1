/* Stand-in for shell32.dll's recycle-bin calls that Form2 makes by P/Invoke (SHEmptyRecycleBinA,
   SHUpdateRecycleBinIcon), loaded by Mono as libshell32.so beside the exe. The recycle bin here is this user's
   freedesktop trash ($XDG_DATA_HOME/Trash, by default ~/.local/share/Trash): emptying it deletes what its files
   and info folders hold. */
#define _XOPEN_SOURCE 500
#include <ftw.h>
#include <stdio.h>
#include <stdlib.h>

static int failed;

static int remove_entry(const char *path, const struct stat *st, int type, struct FTW *at)
{
    if (at->level > 0 && remove(path) != 0)
        failed = 1;
    return 0;
}

/* Empties the trash. The root path and the flags (which drive; no confirmation, progress or sound) have nothing
   to choose from here. Answers S_OK, or E_FAIL when something could not be deleted. */
int SHEmptyRecycleBinA(int hwnd, const char *root, int flags)
{
    static const char *parts[] = { "files", "info" };
    const char *data = getenv("XDG_DATA_HOME"), *home = getenv("HOME");
    char dir[4096];
    failed = 0;
    for (int i = 0; i < 2; i++) {
        if (data && *data)
            snprintf(dir, sizeof dir, "%s/Trash/%s", data, parts[i]);
        else
            snprintf(dir, sizeof dir, "%s/.local/share/Trash/%s", home ? home : "", parts[i]);
        nftw(dir, remove_entry, 16, FTW_DEPTH | FTW_PHYS);
    }
    return failed ? (int)0x80004005 : 0;
}

/* Redraws the recycle bin's desktop icon on Windows; there is no such icon here. Answers S_OK. */
int SHUpdateRecycleBinIcon(void)
{
    return 0;
}
