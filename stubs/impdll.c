/* Stand-in for impdll.dll, the USB-to-I2C adapter's Windows driver DLL, which can't be had here.
   It is no adapter: behind each address sits a plain device with 256 registers and a register
   pointer, and the calls keep the forms that src/Module1.vb declares. Built as libimpdll.so, which
   Mono loads for impdll.dll. */
#include <stdint.h>
#include <string.h>

#define STUB_DLL_VERSION 0x00001234 /* Version 0.12.34. */
#define STUB_DEVICE_VERSION 0x0103  /* Version 1.03. */
#define ERROR_LENGTH 1              /* A read array of fewer than 2 bytes. */

static uint8_t registers[256][256];
static uint8_t pointers[256];
static uint16_t frequency = 100;

uint16_t MPUGetI2CFrequency(void)
{
    return frequency;
}

uint16_t MPUSetI2CFrequency(uint32_t f)
{
    frequency = (uint16_t)f;
    return frequency;
}

uint8_t MPUI2CRead(uint8_t address, int32_t nBytes, uint8_t *data, int32_t sendStop)
{
    for (int32_t i = 0; i < nBytes; i++)
        data[i] = registers[address][pointers[address]++];
    return 0;
}

uint8_t MPUI2CWrite(uint8_t address, int32_t nBytes, uint8_t *data, int32_t sendStop)
{
    if (nBytes > 0)
        pointers[address] = data[0];
    for (int32_t i = 1; i < nBytes; i++)
        registers[address][pointers[address]++] = data[i];
    return 0;
}

uint8_t MPUI2CReadArray(uint8_t address, uint8_t subaddress, uint16_t nBytes, uint8_t *data)
{
    if (nBytes < 2)
        return ERROR_LENGTH;
    pointers[address] = subaddress;
    return MPUI2CRead(address, nBytes, data, 1);
}

uint8_t MPUI2CWriteArray(uint8_t address, uint8_t subaddress, int32_t nBytes, uint8_t *data)
{
    pointers[address] = subaddress;
    for (int32_t i = 0; i < nBytes; i++)
        registers[address][pointers[address]++] = data[i];
    return 0;
}

uint8_t MPUReset(void)
{
    memset(registers, 0, sizeof registers);
    memset(pointers, 0, sizeof pointers);
    return 0;
}

int32_t MPUSBGetDLLVersion(void)
{
    return STUB_DLL_VERSION;
}

uint16_t MPUSBGetDeviceVersion(void)
{
    return STUB_DEVICE_VERSION;
}
