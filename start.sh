#!/bin/bash
# Starts the program the way a user does: builds it when needed, starts the device stand-in on a
# pseudo-terminal (/dev/ttyUSB0, see stubs/device.sh), and runs the program under Mono with the
# ioctl shim that lets Mono's serial port open it, under Xvfb when no display is set.
cd "$(dirname "$0")" || exit 1
here=$PWD
exe=src/bin/Release/net48/TelroNia.exe
dotnet build -c Release -v q -clp:ErrorsOnly src/TelroNia.vbproj || exit 1
stubs/device.sh status >/dev/null 2>&1 || stubs/device.sh || exit 1
# The update feed stand-in (stubs/updatefeed.sh), left running like the device stand-in; without
# it the program only says that its update check failed.
stubs/updatefeed.sh >/dev/null || true
if [ -z "$DISPLAY" ]; then
    Xvfb :99 -screen 0 1600x1000x24 >/dev/null 2>&1 &
    export DISPLAY=:99
    sleep 1
fi
cd "$(dirname "$exe")" && LD_PRELOAD=$here/stubs/ttyshim.so MONO_IOMAP=all exec mono TelroNia.exe
