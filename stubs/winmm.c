/* Stand-in for the Windows winmm.dll: only timeGetTime, the member KZL2 calls (kuzisys Declare).
   It answers milliseconds from a monotonic clock as a 32-bit DWORD that wraps, as Windows does. */
#include <stdint.h>
#include <time.h>

uint32_t timeGetTime(void)
{
    struct timespec ts;

    clock_gettime(CLOCK_MONOTONIC, &ts);
    return (uint32_t)((long long)ts.tv_sec * 1000 + ts.tv_nsec / 1000000);
}
