#!/bin/sh
# Starts the program with the stand-ins from stubs/: the sensor on a serial port (/dev/ttyUSB0,
# distance in counts and temperature in degrees C from DISTANCE and CELSIUS) and the USB library
# with the same sensor attached (USBSENSOR= attaches none).
# The cfg file goes to $UserProfile (default: $HOME). Needs a display (or: xvfb-run -a ./start.sh).
set -e
cd "$(dirname "$0")"
make -s -C stubs
dotnet build src -v q -nologo
stubs/build/serialsensor /dev/ttyUSB0 "${DISTANCE:-1524}" "${CELSIUS:-25}" > /dev/null &
sensor=$!
trap 'kill $sensor' EXIT INT TERM
stubs=$PWD/stubs/build
cd src/bin/Debug/net48
USBSENSOR="${USBSENSOR-${DISTANCE:-1524},${CELSIUS:-25}}" UserProfile="${UserProfile:-$HOME}" MONO_IOMAP=all LD_LIBRARY_PATH="$stubs" LD_PRELOAD="$stubs/ptyioctl.so" mono I2000SWR.exe
