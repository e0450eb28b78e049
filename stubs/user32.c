/* Stand-in for Windows' user32.dll, built as libuser32.so, where Mono looks for it.
   SendMessageW does the host's part for WM_APPCOMMAND: instead of changing the volume it reports
   which command arrived, one line on standard error, or appended to the file named by USER32_LOG. */
#include <stdio.h>
#include <stdlib.h>
#include <stdint.h>

#define WM_APPCOMMAND 0x319

intptr_t SendMessageW(intptr_t hWnd, int msg, intptr_t wParam, intptr_t lParam)
{
    if (msg != WM_APPCOMMAND)
        return 0;
    const char *name;
    switch ((lParam >> 16) & 0x0FFF) {
    case 8: name = "VOLUME_MUTE"; break;
    case 9: name = "VOLUME_DOWN"; break;
    case 10: name = "VOLUME_UP"; break;
    default: name = "OTHER";
    }
    const char *path = getenv("USER32_LOG");
    FILE *out = path ? fopen(path, "a") : stderr;
    if (!out)
        return 0;
    fprintf(out, "WM_APPCOMMAND APPCOMMAND_%s\n", name);
    if (out != stderr)
        fclose(out);
    else
        fflush(out);
    return 1;
}
