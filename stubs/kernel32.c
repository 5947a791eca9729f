/* Stand-in for Windows' kernel32.dll, which this machine lacks: Mono loads it as libkernel32.so
 * for the `Declare ... Lib "kernel32"` lines of src/Memory.vb. It holds the members declared
 * there and reads and writes another process's memory with process_vm_readv/process_vm_writev.
 * A handle is the process id itself; 0 stands for failure, as on Windows. */
#define _GNU_SOURCE
#include <signal.h>
#include <stdint.h>
#include <sys/types.h>
#include <sys/uio.h>

void *OpenProcess(int32_t access, int32_t inherit, int32_t pid)
{
    return pid > 0 && kill(pid, 0) == 0 ? (void *)(intptr_t)pid : 0;
}

static int32_t copy(void *process, void *address, void *buffer, size_t size, size_t *done, int write)
{
    struct iovec local = { buffer, size }, remote = { address, size };
    ssize_t n = write ? process_vm_writev((pid_t)(intptr_t)process, &local, 1, &remote, 1, 0)
                      : process_vm_readv((pid_t)(intptr_t)process, &local, 1, &remote, 1, 0);
    if (done)
        *done = n > 0 ? (size_t)n : 0;
    return n == (ssize_t)size;
}

int32_t ReadProcessMemory(void *process, void *address, void *buffer, size_t size, size_t *read)
{
    return copy(process, address, buffer, size, read, 0);
}

int32_t WriteProcessMemory(void *process, void *address, void *buffer, size_t size, size_t *written)
{
    return copy(process, address, buffer, size, written, 1);
}

int32_t CloseHandle(void *handle)
{
    return 1;
}
