/* Stand-in for kernel32.dll's GlobalMemoryStatus (Form1's memory page calls it by P/Invoke): fills MEMORYSTATUS
 * from this machine's /proc/meminfo and this process's address space. Built beside the exe as libkernel32.so,
 * which Mono finds for "kernel32". Like the real call in a program that is not large-address-aware, each size
 * is clamped to 2 GB - 1, so none turns negative in the program's signed 32-bit fields. */
#include <stdint.h>
#include <stdio.h>
#include <string.h>
#include <sys/resource.h>

typedef struct {
    uint32_t dwLength;
    uint32_t dwMemoryLoad;
    uint32_t dwTotalPhys;
    uint32_t dwAvailPhys;
    uint32_t dwTotalPageFile;
    uint32_t dwAvailPageFile;
    uint32_t dwTotalVirtual;
    uint32_t dwAvailVirtual;
} MEMORYSTATUS;

/* A "Key:   N kB" line of a /proc file, in bytes; 0 when missing. */
static unsigned long long proc_kb(const char *file, const char *key)
{
    char line[256];
    unsigned long long kb = 0;
    size_t n = strlen(key);
    FILE *f = fopen(file, "r");
    if (!f)
        return 0;
    while (fgets(line, sizeof line, f))
        if (strncmp(line, key, n) == 0 && line[n] == ':') {
            sscanf(line + n + 1, "%llu", &kb);
            break;
        }
    fclose(f);
    return kb * 1024;
}

static uint32_t clamp(unsigned long long bytes)
{
    return bytes > 0x7FFFFFFFULL ? 0x7FFFFFFFU : (uint32_t)bytes;
}

void GlobalMemoryStatus(MEMORYSTATUS *status)
{
    unsigned long long total = proc_kb("/proc/meminfo", "MemTotal");
    unsigned long long avail = proc_kb("/proc/meminfo", "MemAvailable");
    /* The page file: physical memory plus swap, as Windows counts its commit limit. */
    unsigned long long pageTotal = total + proc_kb("/proc/meminfo", "SwapTotal");
    unsigned long long pageAvail = avail + proc_kb("/proc/meminfo", "SwapFree");
    /* The user address space: the process's limit if set, else 128 TB (64-bit) or 3 GB (32-bit); less what
     * the process has mapped. */
    struct rlimit limit;
    unsigned long long virtTotal = sizeof(void *) == 8 ? 1ULL << 47 : 3ULL << 30;
    unsigned long long mapped = proc_kb("/proc/self/status", "VmSize");
    if (getrlimit(RLIMIT_AS, &limit) == 0 && limit.rlim_cur != RLIM_INFINITY)
        virtTotal = limit.rlim_cur;

    status->dwLength = sizeof *status;
    status->dwMemoryLoad = total ? (uint32_t)((total - avail) * 100 / total) : 0;
    status->dwTotalPhys = clamp(total);
    status->dwAvailPhys = clamp(avail);
    status->dwTotalPageFile = clamp(pageTotal);
    status->dwAvailPageFile = clamp(pageAvail);
    status->dwTotalVirtual = clamp(virtTotal);
    status->dwAvailVirtual = clamp(virtTotal > mapped ? virtTotal - mapped : 0);
}
