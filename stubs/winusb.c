/*
 * Stand-in for Windows' hid.dll, setupapi.dll, kernel32.dll and user32.dll (a stub, not the real
 * API): Mono loads this one library under those names (libhid.so, libsetupapi.so,
 * libkernel32.so, libuser32.so), so that the program's USB code runs here. Only the entry points
 * that the program's wrappers reach are given.
 *
 * Behind it sits one HID, vendor 04B4, product 5500, with the sensor of sensor.c, while the
 * environment variable USBSENSOR holds "DISTANCE,CELSIUS[,MODEL]" (as serialsensor's
 * arguments); without it no HID is present. While the file named by USBSENSOR_SILENT (default
 * /tmp/usbsensor.silent) exists, the sensor takes the reports and answers none.
 */
#include "sensor.h"
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <unistd.h>

typedef struct { uint32_t d1; uint16_t d2, d3; uint8_t d4[8]; } GUID;
typedef struct { uint32_t cbSize; GUID InterfaceClassGuid; uint32_t Flags; void *Reserved; } SP_DEVICE_INTERFACE_DATA;
typedef struct { uint32_t Size; uint16_t VendorID, ProductID, VersionNumber; } HIDD_ATTRIBUTES;
typedef struct {
    uint16_t Usage, UsagePage, InputReportByteLength, OutputReportByteLength, FeatureReportByteLength;
    uint16_t Rest[27];
} HIDP_CAPS;

#define REPORT_LENGTH 65            /* report ID and 64 bytes */
#define HIDP_STATUS_SUCCESS 0x00110000
/* Handle values far above any file descriptor: Mono closes a SafeFileHandle with close(). */
#define HANDLE_BASE 0x40000000L

static const GUID hid_guid = { 0x4D1E55B2, 0xF16F, 0x11CF, { 0x88, 0xCB, 0x00, 0x11, 0x11, 0x00, 0x00, 0x30 } };
static const char device_path[] = "\\\\?\\hid#vid_04b4&pid_5500#stand-in";
static long next_handle = HANDLE_BASE;

/* The reply frames that wait to be read as input reports. */
static uint8_t pending[64][7];
static int first, count;

/* The sensor starts afresh whenever USBSENSOR changes. */
static int attached(void)
{
    static char started[64];
    const char *s = getenv("USBSENSOR");
    int distance, celsius, model = 0;
    if (!s || sscanf(s, "%d,%d,%d", &distance, &celsius, &model) < 2)
        return 0;
    if (strncmp(started, s, sizeof started - 1) != 0) {
        sensor_init(distance, celsius, model);
        count = 0;
        snprintf(started, sizeof started, "%s", s);
    }
    return 1;
}

static int silent(void)
{
    const char *path = getenv("USBSENSOR_SILENT");
    return access(path ? path : "/tmp/usbsensor.silent", F_OK) == 0;
}

static int ours(long handle) { return handle >= HANDLE_BASE && handle < next_handle; }

/* hid.dll */

void HidD_GetHidGuid(GUID *guid) { *guid = hid_guid; }

int HidD_GetAttributes(long handle, HIDD_ATTRIBUTES *attributes)
{
    if (!ours(handle))
        return 0;
    attributes->VendorID = 0x04B4;
    attributes->ProductID = 0x5500;
    attributes->VersionNumber = 1;
    return 1;
}

int HidD_GetPreparsedData(long handle, void **data)
{
    *data = (void *)1;
    return ours(handle);
}

int HidD_FreePreparsedData(void *data) { (void)data; return 1; }

int HidP_GetCaps(void *data, HIDP_CAPS *caps)
{
    (void)data;
    memset(caps, 0, sizeof *caps);
    caps->UsagePage = 0xFF00;
    caps->Usage = 1;
    caps->InputReportByteLength = REPORT_LENGTH;
    caps->OutputReportByteLength = REPORT_LENGTH;
    return HIDP_STATUS_SUCCESS;
}

int HidD_GetNumInputBuffers(long handle, int32_t *buffers)
{
    *buffers = 64;
    return ours(handle);
}

int HidD_FlushQueue(long handle)
{
    count = 0;
    return ours(handle);
}

/* An output report: report ID, length 6, then the command frame. */
int HidD_SetOutputReport(long handle, const uint8_t *report, int32_t length)
{
    uint8_t replies[7 * 32];
    if (!ours(handle) || !attached() || length < 8)
        return 0;
    int n = silent() ? 0 : sensor_command(report + 2, replies);
    for (int i = 0; i < n; i += 7) {
        if (count == 64) { first = (first + 1) % 64; count--; }
        memcpy(pending[(first + count++) % 64], replies + i, 7);
    }
    return 1;
}

/* An input report: report ID, length 7, then the oldest waiting reply frame. */
int HidD_GetInputReport(long handle, uint8_t *report, int32_t length)
{
    if (!ours(handle) || count == 0 || length < 9)
        return 0;
    memset(report, 0, length);
    report[1] = 7;
    memcpy(report + 2, pending[first], 7);
    first = (first + 1) % 64;
    count--;
    return 1;
}

/* setupapi.dll: a device information set holds the one HID when it is attached. */

void *SetupDiGetClassDevsW(const GUID *guid, const void *enumerator, void *parent, uint32_t flags)
{
    (void)guid; (void)enumerator; (void)parent; (void)flags;
    return attached() ? (void *)2 : (void *)1;
}

int SetupDiEnumDeviceInterfaces(void *set, void *info, const GUID *guid, uint32_t index, SP_DEVICE_INTERFACE_DATA *data)
{
    (void)info;
    if (set != (void *)2 || index != 0)
        return 0;
    data->InterfaceClassGuid = *guid;
    data->Flags = 1;
    return 1;
}

/* The detail is a DWORD cbSize followed by the device path in UTF-16. */
int SetupDiGetDeviceInterfaceDetailW(void *set, SP_DEVICE_INTERFACE_DATA *data, uint8_t *detail, uint32_t size, uint32_t *required, void *info)
{
    (void)set; (void)data; (void)info;
    uint32_t need = 4 + 2 * (uint32_t)sizeof device_path;
    if (required)
        *required = need;
    if (!detail || size < need)
        return 0;
    for (size_t i = 0; i < sizeof device_path; i++) {
        detail[4 + 2 * i] = (uint8_t)device_path[i];
        detail[5 + 2 * i] = 0;
    }
    return 1;
}

int SetupDiDestroyDeviceInfoList(void *set) { (void)set; return 1; }

/* kernel32.dll: a handle to the HID when the path is its own. */

long CreateFileW(const uint16_t *name, uint32_t access, uint32_t share, void *security, uint32_t disposition, uint32_t flags, void *template_file)
{
    (void)access; (void)share; (void)security; (void)disposition; (void)flags; (void)template_file;
    size_t i = 0;
    if (!name || !attached())
        return -1;
    for (; device_path[i]; i++)
        if (name[i] != (uint8_t)device_path[i])
            return -1;
    return name[i] == 0 ? next_handle++ : -1;
}

/* user32.dll */

void *RegisterDeviceNotificationW(void *recipient, void *filter, uint32_t flags)
{
    (void)filter; (void)flags;
    return recipient ? (void *)1 : NULL;
}
