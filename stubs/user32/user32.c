/*
 * Stand-in for Windows' user32.dll: the sound device and Windows' volume messages can't be had
 * here. Mono loads it as libuser32.so through LD_LIBRARY_PATH for Main's SendMessageW. It keeps a
 * volume level and a mute flag and writes the state to standard error after each WM_APPCOMMAND.
 */
#include <stdint.h>
#include <stdio.h>

#define WM_APPCOMMAND 0x319
#define APPCOMMAND_VOLUME_MUTE 8
#define APPCOMMAND_VOLUME_DOWN 9
#define APPCOMMAND_VOLUME_UP 10

static int level = 50;
static int muted = 0;

intptr_t SendMessageW(void *hWnd, int Msg, intptr_t wParam, intptr_t lParam)
{
    if (Msg != WM_APPCOMMAND)
        return 0;
    /* The command is in lParam's high word, as Main's constants shift it. */
    switch ((lParam >> 16) & 0xFFFF) {
    case APPCOMMAND_VOLUME_UP:
        level = level + 2 > 100 ? 100 : level + 2;
        muted = 0;
        break;
    case APPCOMMAND_VOLUME_DOWN:
        level = level - 2 < 0 ? 0 : level - 2;
        muted = 0;
        break;
    case APPCOMMAND_VOLUME_MUTE:
        muted = !muted;
        break;
    }
    fprintf(stderr, "volume %d%s\n", level, muted ? " muted" : "");
    return 1;
}
