/*
 * Stand-in for kernel32.dll, for the one export ClrExtensions calls: RtlZeroMemory, through
 * KernelApi.ZeroMemory. Built with gcc into libkernel32.so, which Mono loads for
 * DllImport("kernel32.dll").
 */
#include <string.h>

/* The managed declaration passes the length as a 32-bit Integer. */
void RtlZeroMemory(void *destination, int length)
{
    memset(destination, 0, (size_t)length);
}
