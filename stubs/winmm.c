/* Stand-in for the Windows winmm.dll: only timeGetTime, the member KZL2 calls (kuzisys Declare).
   It answers milliseconds from a monotonic clock; the caller declares it As Long, so it is 64-bit. */
#include <time.h>

long long timeGetTime(void)
{
    struct timespec ts;

    clock_gettime(CLOCK_MONOTONIC, &ts);
    return (long long)ts.tv_sec * 1000 + ts.tv_nsec / 1000000;
}
