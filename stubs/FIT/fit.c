/*
 * Stand-in for FIT.DLL and the device behind it; the real library and device cannot be had.
 * The device answers on this machine only (a loopback address, 127.x.x.x). Its memory is a
 * zeroed array from address 0 that covers every address the programs compute. Only the four
 * functions the programs call are here, with FitDriver's types.
 * Build: gcc -shared -fPIC -o stubs/FIT/FIT.DLL stubs/FIT/fit.c
 */
#include <string.h>

#define MEMORY_SIZE 0x400000
#define ERROR_HANDLE 1
#define ERROR_RANGE 2

static unsigned char memory[MEMORY_SIZE];
static unsigned short open_handle;

unsigned short FIT_Open(const unsigned char *ip_address, unsigned short port_num, const unsigned char *access_right)
{
    if (ip_address == NULL || ip_address[0] != 127)
        return 0;
    open_handle = 1;
    return open_handle;
}

static int is_open(unsigned short handle)
{
    return handle != 0 && handle == open_handle;
}

static unsigned short check(unsigned short handle, unsigned int vaddress, unsigned short size)
{
    if (!is_open(handle))
        return ERROR_HANDLE;
    if ((unsigned long long)vaddress + size > MEMORY_SIZE)
        return ERROR_RANGE;
    return 0;
}

unsigned short FIT_Read(unsigned short handle, unsigned int vaddress, unsigned short size, unsigned char *buffer)
{
    unsigned short ret = check(handle, vaddress, size);
    if (ret == 0)
        memcpy(buffer, memory + vaddress, size);
    return ret;
}

unsigned short FIT_Write(unsigned short handle, unsigned int vaddress, unsigned short size, const unsigned char *buffer)
{
    unsigned short ret = check(handle, vaddress, size);
    if (ret == 0)
        memcpy(memory + vaddress, buffer, size);
    return ret;
}

unsigned short FIT_Close(unsigned short handle)
{
    if (!is_open(handle))
        return ERROR_HANDLE;
    open_handle = 0;
    return 0;
}
