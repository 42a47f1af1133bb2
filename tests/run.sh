#!/bin/bash
# Installs what the build and the tests need, builds the program and its tests, and runs the tests
# under Mono (under Xvfb when no display is set), with their own device stand-in on a
# pseudo-terminal (/dev/ttyUSB9, see stubs/device.sh) and the ioctl shim that lets Mono open it.
cd "$(dirname "$0")/.." || exit 1
need=""
for p in mono-complete xvfb xauth socat gcc; do dpkg -s $p >/dev/null 2>&1 || need="$need $p"; done
if [ -n "$need" ]; then
    apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null || exit 1
fi
dotnet build -c Release -v q -clp:ErrorsOnly tests/TelroNia.Tests/TelroNia.Tests.vbproj || exit 1

if [ -z "$DISPLAY" ]; then
    Xvfb :91 -screen 0 1600x1000x24 >/dev/null 2>&1 &
    xvfb=$!
    export DISPLAY=:91
    sleep 1
fi
export MONO_IOMAP=all
export DEVICE_PORT=/dev/ttyUSB9 DEVICE_SIDE=/tmp/devside-test DEVICE_LOG=/tmp/device-test.log DEVICE_PID=/tmp/device-test.pid
stubs/device.sh start >/dev/null || exit 1
export BOOTLOADER_LOG=/tmp/bootloader-test.log
# The runner runs from the tests' folder, which holds the program and its Update folder, so that
# the program finds Update\AN1310ui.exe beside it as it does when it runs on its own.
packages=$(dotnet nuget locals global-packages --list | sed 's/^[^:]*: *//')
bin=tests/TelroNia.Tests/bin/Release/net48
cp "$packages"/xunit.runner.console/2.9.3/tools/net48/* $bin/
LD_PRELOAD=$PWD/stubs/ttyshim.so timeout 1800 mono $bin/xunit.console.exe $bin/TelroNia.Tests.dll -noappdomain | tee /tmp/telronia-tests.out
rc=${PIPESTATUS[0]}
stubs/device.sh stop >/dev/null
[ -n "$xvfb" ] && kill $xvfb
# The plain closing line: "N passed, N failed".
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' /tmp/telronia-tests.out |
    tail -1 | { read t e f s && echo "$((t - e - f - s)) passed, $((e + f)) failed"; }
exit $rc
