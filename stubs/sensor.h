/*
 * Stand-in for the ultrasonic sensor (a stub, not the device): one two-byte value per setting,
 * answered in the sensor's frames. Shared by the serial stand-in (serialsensor.c) and the USB
 * stand-in (winusb.c).
 */
#ifndef SENSOR_H
#define SENSOR_H

#include <stdint.h>

/* Distance in counts (one count is one millimetre), temperature in degrees C, and the model
   number that the reply to 47 carries. */
void sensor_init(int distance, int celsius, int model);

/*
 * Takes one command frame (170, address, command, high, low, 85) and writes the reply frames
 * (170, address, code, high, low, extra, 85) into out, which holds at least 7 * 32 bytes.
 * Returns the number of bytes written; 0 when the command has no answer.
 */
int sensor_command(const uint8_t frame[6], uint8_t *out);

#endif
