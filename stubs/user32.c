/* Stand-in for the Windows volume mixer behind user32.dll's SendMessageW, for running
 * ComputerBuddy off Windows. It keeps a volume level and a mute flag: WM_APPCOMMAND with
 * APPCOMMAND_VOLUME_UP or APPCOMMAND_VOLUME_DOWN steps the level and clears mute,
 * APPCOMMAND_VOLUME_MUTE toggles mute. Each call prints the state to standard error.
 * Built to libuser32.so next to ComputerBuddy.exe, where Mono finds it for user32.dll. */
#include <stdint.h>
#include <stdio.h>

#define WM_APPCOMMAND 0x319
#define APPCOMMAND_VOLUME_MUTE 8
#define APPCOMMAND_VOLUME_DOWN 9
#define APPCOMMAND_VOLUME_UP 10
#define VOLUME_STEP 2

static int level = 50;
static int muted = 0;

intptr_t SendMessageW(void *window, int32_t message, intptr_t wParam, intptr_t lParam)
{
    (void)window;
    (void)wParam;
    if (message == WM_APPCOMMAND) {
        /* The command sits in the high word of lParam, under the device bits. */
        switch ((lParam >> 16) & 0x0FFF) {
        case APPCOMMAND_VOLUME_UP:
            level = level + VOLUME_STEP > 100 ? 100 : level + VOLUME_STEP;
            muted = 0;
            break;
        case APPCOMMAND_VOLUME_DOWN:
            level = level - VOLUME_STEP < 0 ? 0 : level - VOLUME_STEP;
            muted = 0;
            break;
        case APPCOMMAND_VOLUME_MUTE:
            muted = !muted;
            break;
        }
    }
    fprintf(stderr, "volume %d %s\n", level, muted ? "muted" : "unmuted");
    return 0;
}
