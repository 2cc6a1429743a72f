/* Stand-in for user32.dll's SendMessageW, which Mono does not have: instead of the system volume it
 * keeps a level and a mute state as the volume keys do (WM_APPCOMMAND with APPCOMMAND_VOLUME_UP and
 * _DOWN move the level one step and clear the mute; _MUTE toggles it), and prints the new state on
 * stderr after each message. Built into libuser32.so beside the program, where Mono finds it. */
#include <stdint.h>
#include <stdio.h>

#define WM_APPCOMMAND 0x319
#define APPCOMMAND_VOLUME_MUTE 8
#define APPCOMMAND_VOLUME_DOWN 9
#define APPCOMMAND_VOLUME_UP 10

static int level = 50, muted = 0;

intptr_t SendMessageW(void *hWnd, int msg, void *wParam, intptr_t lParam)
{
    if (msg != WM_APPCOMMAND)
        return 0;
    switch ((lParam >> 16) & 0xFFF) {
    case APPCOMMAND_VOLUME_MUTE: muted = !muted; break;
    case APPCOMMAND_VOLUME_DOWN: if (level > 0) level -= 2; muted = 0; break;
    case APPCOMMAND_VOLUME_UP: if (level < 100) level += 2; muted = 0; break;
    }
    fprintf(stderr, "volume %d %s\n", level, muted ? "muted" : "unmuted");
    return 1;
}
