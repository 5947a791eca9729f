/* Stand-in for the game GTA-vc.exe, a host program that is not rebuilt here. Built as GTA-vc, so
 * that the program finds it by name, it maps zeroed memory at the addresses the program uses and
 * takes lines on standard input, addresses in hex:
 *   setf ADDRESS FLOAT    seti ADDRESS INTEGER    set the four bytes at ADDRESS
 *   getf ADDRESS          geti ADDRESS            print the four bytes at ADDRESS */
#define _GNU_SOURCE
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/mman.h>

#define START 0x680000UL
#define END 0x870000UL

int main(void)
{
    char line[256], command[8], value[64];
    unsigned long address;
    float f;
    int32_t i;

    if (mmap((void *)START, END - START, PROT_READ | PROT_WRITE,
             MAP_PRIVATE | MAP_ANONYMOUS | MAP_FIXED_NOREPLACE, -1, 0) != (void *)START) {
        perror("GTA-vc: mmap");
        return 1;
    }
    while (fgets(line, sizeof line, stdin)) {
        int fields = sscanf(line, "%7s %lx %63s", command, &address, value);
        if (fields < 2 || address < START || address + 4 > END) {
            fprintf(stderr, "GTA-vc: not understood: %s", line);
            continue;
        }
        memcpy(&f, (void *)address, 4);
        memcpy(&i, (void *)address, 4);
        if (fields == 3 && strcmp(command, "setf") == 0)
            f = strtof(value, NULL), memcpy((void *)address, &f, 4);
        else if (fields == 3 && strcmp(command, "seti") == 0)
            i = (int32_t)strtol(value, NULL, 0), memcpy((void *)address, &i, 4);
        else if (strcmp(command, "getf") == 0)
            printf("%g\n", f);
        else if (strcmp(command, "geti") == 0)
            printf("%d\n", i);
        else
            fprintf(stderr, "GTA-vc: not understood: %s", line);
        fflush(stdout);
    }
    return 0;
}
