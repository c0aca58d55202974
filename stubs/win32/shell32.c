/* Stand-in for shell32.dll: IsUserAnAdmin, true when the effective user is root. */
#include <unistd.h>

int IsUserAnAdmin(void)
{
    return geteuid() == 0;
}
