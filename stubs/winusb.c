/*
 * Stand-in for Windows' hid.dll and setupapi.dll (a stub, not the real API): Mono loads this one
 * library under both names (libhid.so, libsetupapi.so), so that the program's USB search runs
 * here. Only the entry points that the program's wrappers reach are given.
 */
#include <stdint.h>
#include <string.h>

typedef struct { uint32_t d1; uint16_t d2, d3; uint8_t d4[8]; } GUID;
typedef struct { uint32_t cbSize; GUID InterfaceClassGuid; uint32_t Flags; void *Reserved; } SP_DEVICE_INTERFACE_DATA;

/* The class GUID of all HIDs. */
static const GUID hid_guid = { 0x4D1E55B2, 0xF16F, 0x11CF, { 0x88, 0xCB, 0x00, 0x11, 0x11, 0x00, 0x00, 0x30 } };

void HidD_GetHidGuid(GUID *guid) { *guid = hid_guid; }

/* One device information set, with no HID interfaces in it. */
void *SetupDiGetClassDevsW(const GUID *guid, const void *enumerator, void *parent, uint32_t flags)
{
    (void)guid; (void)enumerator; (void)parent; (void)flags;
    return (void *)1;
}

int SetupDiEnumDeviceInterfaces(void *set, void *info, const GUID *guid, uint32_t index, SP_DEVICE_INTERFACE_DATA *data)
{
    (void)set; (void)info; (void)guid; (void)index; (void)data;
    return 0;
}

int SetupDiDestroyDeviceInfoList(void *set) { (void)set; return 1; }
