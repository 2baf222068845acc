/* Stand-in for the four user32.dll calls of frmDialogBase.DisableCloseBt, which Mono does not
 * have: built as libuser32.so beside the program. Mono's windows have no system menu, so each
 * call answers as Windows does for a window without one. */
#include <stdint.h>

void *GetSystemMenu(void *hWnd, int bRevert) { return 0; }
int GetMenuItemCount(void *hMenu) { return -1; }
int RemoveMenu(void *hMenu, uint32_t uPosition, uint32_t uFlags) { return 0; }
int DrawMenuBar(void *hWnd) { return 0; }
