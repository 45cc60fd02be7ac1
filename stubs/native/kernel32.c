/* Stand-in for kernel32.dll's GlobalMemoryStatusEx (Form1's memory page calls it by P/Invoke): fills
 * MEMORYSTATUSEX from this machine's /proc/meminfo and this process's address space. Built beside the exe as
 * libkernel32.so, which Mono finds for "kernel32". Like the real call, it fills nothing and answers FALSE
 * unless dwLength holds the structure's size. */
#include <stdint.h>
#include <stdio.h>
#include <string.h>
#include <sys/resource.h>

typedef struct {
    uint32_t dwLength;
    uint32_t dwMemoryLoad;
    uint64_t ullTotalPhys;
    uint64_t ullAvailPhys;
    uint64_t ullTotalPageFile;
    uint64_t ullAvailPageFile;
    uint64_t ullTotalVirtual;
    uint64_t ullAvailVirtual;
    uint64_t ullAvailExtendedVirtual;
} MEMORYSTATUSEX;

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

int GlobalMemoryStatusEx(MEMORYSTATUSEX *status)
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

    if (status->dwLength != sizeof *status)
        return 0;
    status->dwMemoryLoad = total ? (uint32_t)((total - avail) * 100 / total) : 0;
    status->ullTotalPhys = total;
    status->ullAvailPhys = avail;
    status->ullTotalPageFile = pageTotal;
    status->ullAvailPageFile = pageAvail;
    status->ullTotalVirtual = virtTotal;
    status->ullAvailVirtual = virtTotal > mapped ? virtTotal - mapped : 0;
    status->ullAvailExtendedVirtual = 0;
    return 1;
}
