/* Stand-in for user32.dll: SendMessage, which 設定 uses only to draw the shield icon on a
 * button. There is no Windows message queue here, so it does nothing and returns 0. */
#include <stdint.h>

intptr_t SendMessage(void *hWnd, uint32_t msg, intptr_t wParam, intptr_t lParam)
{
    (void)hWnd; (void)msg; (void)wParam; (void)lParam;
    return 0;
}
