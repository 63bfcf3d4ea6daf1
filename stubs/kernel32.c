/* Stand-in for GetTickCount of kernel32.dll, which is not to be had here: milliseconds from a monotonic clock. */
#include <time.h>

unsigned int GetTickCount(void)
{
    struct timespec now;
    clock_gettime(CLOCK_MONOTONIC, &now);
    return (unsigned int)(now.tv_sec * 1000u + now.tv_nsec / 1000000);
}
