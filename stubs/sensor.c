/* Stand-in for the ultrasonic sensor (a stub, not the device): see sensor.h. */
#include "sensor.h"
#include <string.h>

#define NOISE 12      /* the noise level that reply 45 reports */
#define STRENGTH 2    /* the signal strength that reply 45 reports, 0 best to 7 worst */

/* value[code] holds the setting that the odd read code answers; one-byte settings sit in the
   high byte, as the program sends them. */
static uint16_t value[64];
static int distance_counts, temperature, model_number;

/* The settings at start and after a reset: read code and value. */
static const uint16_t start[][2] = {
    { 1, 7620 },        /* maximum distance, 25 ft */
    { 3, 1 << 8 },      /* gain control */
    { 9, 10 << 8 },     /* pulses */
    { 11, 50 << 8 },    /* sensitivity */
    { 13, 305 },        /* blanking, 1 ft */
    { 15, 1000 },       /* multiplier 1.000 */
    { 17, 305 },        /* 4 mA set point */
    { 19, 7620 },       /* 20 mA set point */
    { 21, 1 << 8 },     /* Sens/Trip control */
    { 23, 1 << 8 },     /* temperature compensation */
    { 25, 11250 },      /* offset 0 */
    { 27, 7620 },       /* window */
    { 29, 10 << 8 },    /* out-of-range samples */
    { 31, 4 << 8 },     /* average */
    { 33, 10 << 8 },    /* sample rate */
    { 37, 1 << 8 },     /* units: feet */
    { 39, 800 },        /* 4 mA calibration */
    { 41, 4000 },       /* 20 mA calibration */
    { 47, 20 << 8 },    /* set noise threshold; the model number goes in the low byte */
    { 49, 1524 },       /* trip 1 distance, 5 ft */
    { 51, 305 },        /* trip 1 window */
    { 53, 0 },          /* trip 1 type: Near */
    { 55, 3048 },       /* trip 2 distance, 10 ft */
    { 57, 305 },        /* trip 2 window */
    { 59, 3 << 8 },     /* trip 2 type: Far */
};
#define SETTINGS (sizeof start / sizeof start[0])

static void reset(void)
{
    memset(value, 0, sizeof value);
    for (unsigned i = 0; i < SETTINGS; i++)
        value[start[i][0]] = start[i][1];
    value[47] |= (uint16_t)model_number;
}

void sensor_init(int distance, int celsius, int model)
{
    distance_counts = distance;
    temperature = celsius;
    model_number = model & 0xFF;
    reset();
}

static int frame(uint8_t *out, uint8_t address, uint8_t code, uint16_t v, uint8_t extra)
{
    out[0] = 170; out[1] = address; out[2] = code;
    out[3] = v >> 8; out[4] = v & 0xFF; out[5] = extra; out[6] = 85;
    return 7;
}

int sensor_command(const uint8_t in[6], uint8_t *out)
{
    uint8_t address = in[1], code = in[2];
    uint16_t data = (uint16_t)(in[3] << 8 | in[4]);

    if (in[0] != 170 || in[5] != 85)
        return 0;
    if (code == 44)
        return frame(out, address, 44, (uint16_t)distance_counts, (uint8_t)(temperature + 40));
    if (code == 45) {
        uint8_t trips = 0;
        if (distance_counts < value[49]) trips |= 1;
        if (distance_counts < value[55]) trips |= 2;
        return frame(out, address, 45, NOISE << 8 | STRENGTH, trips);
    }
    if (code == 43) {
        reset();
        return frame(out, address, 43, 0, 0);
    }
    if (code == 101) {
        int n = 0;
        for (unsigned i = 0; i < SETTINGS; i++)
            n += frame(out + n, address, (uint8_t)start[i][0], value[start[i][0]], 0);
        return n;
    }
    if (code >= 1 && code <= 59 && code % 2 == 1 && code != 43 && code != 45)
        return frame(out, address, code, value[code], 0);
    if (code >= 2 && code <= 60 && code % 2 == 0 && code != 44) {
        if (code == 48)
            data = (uint16_t)((data & 0xFF00) | (value[47] & 0xFF));  /* the model number stays */
        value[code - 1] = data;
        return frame(out, address, code - 1, data, 0);
    }
    return 0;
}
