/* Stand-in for Windows' shell32.dll: only IsUserAnAdmin, true when the process runs as root. */
#include <unistd.h>

int IsUserAnAdmin(void)
{
    return geteuid() == 0;
}
