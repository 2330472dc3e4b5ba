/*
 * Stand-in of the board's driver (a Windows DLL) and of the 48-bit USB digital I/O board itself,
 * which can't be had here. Built into libAIOUSB.so, which Mono loads for Lib "AIOUSB". It holds
 * only the five calls that the program makes, and does the device's work from its own state:
 *   AIOUSB_DEVICES  the devices present: comma-separated hexadecimal product ids, one per slot
 *                   from slot 0 ("8002", "8001,8002"); unset or empty means no device.
 *   AIOUSB_INPUTS   the levels at the input pins: 12 hexadecimal digits, port 0 first;
 *                   unset means all pins high, as pulled-up inputs.
 * Both are read at each call.
 */
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

#define ERROR_SUCCESS 0
#define ERROR_DEV_NOT_EXIST 55
#define ERROR_INVALID_PARAMETER 87
#define MAX_SLOTS 32
#define PORTS 6
#define ONLY_DEVICE 0xFFFFFFFDu

struct device {
    uint8_t latch[PORTS];
    uint16_t out_mask;
    int tristate;
};

static struct device devices[MAX_SLOTS];

/* Fills pids with the product id of each slot (0 where the slot is empty); returns the mask. */
static uint32_t present(uint32_t pids[MAX_SLOTS])
{
    const char *list = getenv("AIOUSB_DEVICES");
    uint32_t mask = 0;
    int slot;

    memset(pids, 0, sizeof(uint32_t) * MAX_SLOTS);
    for (slot = 0; list && *list && slot < MAX_SLOTS; slot++) {
        char *end;
        pids[slot] = (uint32_t)strtoul(list, &end, 16);
        if (pids[slot])
            mask |= 1u << slot;
        list = strchr(end, ',');
        if (list)
            list++;
    }
    return mask;
}

/* Resolves an index to a present slot, or returns -1. */
static int slot_of(uint32_t index, uint32_t *pid)
{
    uint32_t pids[MAX_SLOTS];
    uint32_t mask = present(pids);
    int slot;

    if (index == ONLY_DEVICE) {
        if (mask == 0 || (mask & (mask - 1)))
            return -1;
        for (slot = 0; !(mask & (1u << slot)); slot++)
            ;
    } else if (index < MAX_SLOTS && (mask & (1u << index))) {
        slot = (int)index;
    } else {
        return -1;
    }
    if (pid)
        *pid = pids[slot];
    return slot;
}

uint32_t GetDevices(void)
{
    uint32_t pids[MAX_SLOTS];
    return present(pids);
}

uint32_t QueryDeviceInfo(uint32_t DeviceIndex, uint32_t *PID, uint32_t *NameSize, char *Name,
                         uint32_t *DIOBytes, uint32_t *Counters)
{
    uint32_t pid;
    char name[64];
    size_t length;

    if (slot_of(DeviceIndex, &pid) < 0)
        return ERROR_DEV_NOT_EXIST;
    if (PID)
        *PID = pid;
    if (NameSize && Name) {
        snprintf(name, sizeof name, "Stand-in DIO board %04X", (unsigned)pid);
        length = strlen(name);
        if (length > *NameSize)
            length = *NameSize;
        memcpy(Name, name, length);
        *NameSize = (uint32_t)length;
    }
    if (DIOBytes)
        *DIOBytes = PORTS;
    if (Counters)
        *Counters = 0;
    return ERROR_SUCCESS;
}

uint32_t DIO_Configure(uint32_t DeviceIndex, int32_t Tristate, uint16_t OutMask, const uint8_t *Data)
{
    int slot = slot_of(DeviceIndex, NULL);

    if (slot < 0)
        return ERROR_DEV_NOT_EXIST;
    devices[slot].tristate = Tristate != 0;
    devices[slot].out_mask = OutMask;
    memcpy(devices[slot].latch, Data, PORTS);
    return ERROR_SUCCESS;
}

uint32_t DIO_Write1(uint32_t DeviceIndex, uint16_t BitIndex, int32_t Data)
{
    int slot = slot_of(DeviceIndex, NULL);

    if (slot < 0)
        return ERROR_DEV_NOT_EXIST;
    if (BitIndex >= PORTS * 8)
        return ERROR_INVALID_PARAMETER;
    if (Data)
        devices[slot].latch[BitIndex / 8] |= (uint8_t)(1u << (BitIndex % 8));
    else
        devices[slot].latch[BitIndex / 8] &= (uint8_t)~(1u << (BitIndex % 8));
    return ERROR_SUCCESS;
}

uint32_t DIO_ReadAll(uint32_t DeviceIndex, uint8_t *Data)
{
    int slot = slot_of(DeviceIndex, NULL);
    const char *inputs = getenv("AIOUSB_INPUTS");
    int port;

    if (slot < 0)
        return ERROR_DEV_NOT_EXIST;
    for (port = 0; port < PORTS; port++) {
        unsigned level = 0xFF;
        if (inputs && strlen(inputs) >= (size_t)(port + 1) * 2)
            sscanf(inputs + port * 2, "%2x", &level);
        if ((devices[slot].out_mask & (1u << port)) && !devices[slot].tristate)
            Data[port] = devices[slot].latch[port];
        else
            Data[port] = (uint8_t)level;
    }
    return ERROR_SUCCESS;
}
