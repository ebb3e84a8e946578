/* stand-in: user32.dll (Windows). Built with gcc into libuser32.so beside DranoRix.exe, where Mono
 * finds it for frmMain's Declare ... Lib "user32.dll". X11 has no window (system) menu to change:
 * both calls change nothing and return 0, as Windows does when there is no menu. */
#include <stdint.h>

void *GetSystemMenu(void *hWnd, int32_t bRevert)
{
    (void)hWnd;
    (void)bRevert;
    return 0;
}

int32_t RemoveMenu(void *hMenu, int32_t uPosition, int32_t uFlags)
{
    (void)hMenu;
    (void)uPosition;
    (void)uFlags;
    return 0;
}
