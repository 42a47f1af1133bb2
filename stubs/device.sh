#!/usr/bin/env bash
# Starts (or stops) the shift controller stand-in for running the program without the device.
#
#   stubs/device.sh          build the ioctl shim and the stand-in if needed, start a socat
#                            pseudo-terminal pair (/dev/ttyUSB0 <-> /tmp/devside) and the
#                            stand-in on /tmp/devside, logging to /tmp/device.log
#   stubs/device.sh stop     stop both (by the PIDs in the pid file)
#   stubs/device.sh status   say whether they are running
#
# Then run the program against /dev/ttyUSB0 with the shim preloaded, e.g.
#   LD_PRELOAD=$PWD/stubs/ttyshim.so DISPLAY=:99 MONO_IOMAP=all mono TelroNia.exe
# (/dev/ttyS0 exists too, so the port list shows both.)
#
# Settings through the environment:
#   DEVICE_PORT  host-side link      (default /dev/ttyUSB0)
#   DEVICE_SIDE  device-side link    (default /tmp/devside)
#   DEVICE_LOG   stand-in log file   (default /tmp/device.log)
#   DEVICE_PID   pid file            (default /tmp/device.pid; lines "socat PID" and "device PID")
set -euo pipefail

STUBS="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
PORT="${DEVICE_PORT:-/dev/ttyUSB0}"
SIDE="${DEVICE_SIDE:-/tmp/devside}"
LOG="${DEVICE_LOG:-/tmp/device.log}"
PIDFILE="${DEVICE_PID:-/tmp/device.pid}"
SOCAT_LOG="${LOG%.log}.socat.log"
SHIM="$STUBS/ttyshim.so"
EXE="$STUBS/Device/bin/Release/net48/Device.exe"

pid_of() { # name -> pid from the pid file, or nothing
    [ -f "$PIDFILE" ] && awk -v n="$1" '$1 == n { print $2 }' "$PIDFILE" || true
}

alive() { [ -n "${1:-}" ] && kill -0 "$1" 2>/dev/null; }

stop() {
    local name pid
    for name in device socat; do
        pid="$(pid_of "$name")"
        if alive "$pid"; then
            kill "$pid" 2>/dev/null || true
            for _ in $(seq 1 30); do alive "$pid" || break; sleep 0.1; done
            alive "$pid" && kill -9 "$pid" 2>/dev/null || true
            echo "stopped $name (pid $pid)"
        fi
    done
    rm -f "$PIDFILE"
    # socat removes its links when it ends; clear any left by a killed one.
    [ -L "$PORT" ] && rm -f "$PORT" || true
    [ -L "$SIDE" ] && rm -f "$SIDE" || true
}

status() {
    local rc=0 name pid
    for name in socat device; do
        pid="$(pid_of "$name")"
        if alive "$pid"; then echo "$name running (pid $pid)"; else echo "$name not running"; rc=1; fi
    done
    return $rc
}

build() {
    if [ ! -f "$SHIM" ] || [ "$STUBS/ttyshim.c" -nt "$SHIM" ]; then
        echo "building $SHIM"
        gcc -shared -fPIC -O2 -Wall -o "$SHIM" "$STUBS/ttyshim.c" -ldl
    fi
    local newer
    newer="$(find "$STUBS/Device" -maxdepth 1 \( -name '*.vb' -o -name '*.vbproj' \) -newer "$EXE" 2>/dev/null | head -n 1 || true)"
    if [ ! -f "$EXE" ] || [ -n "$newer" ]; then
        echo "building $EXE"
        (cd "$STUBS/Device" && dotnet build -c Release -nologo -v quiet)
    fi
}

start() {
    if status >/dev/null 2>&1; then
        echo "already running:"; status; return 0
    fi
    stop >/dev/null
    build

    if [ -e "$PORT" ] && [ ! -L "$PORT" ]; then
        echo "error: $PORT exists and is not a link left by socat; set DEVICE_PORT" >&2
        return 1
    fi
    rm -f "$PORT" "$SIDE"

    socat -d -d "pty,raw,echo=0,link=$PORT" "pty,raw,echo=0,link=$SIDE" >"$SOCAT_LOG" 2>&1 &
    local socat_pid=$!
    echo "socat $socat_pid" >"$PIDFILE"
    for _ in $(seq 1 50); do
        [ -L "$PORT" ] && [ -L "$SIDE" ] && break
        alive "$socat_pid" || break
        sleep 0.1
    done
    if ! [ -L "$PORT" ] || ! [ -L "$SIDE" ]; then
        echo "error: socat did not make $PORT and $SIDE (see $SOCAT_LOG)" >&2
        stop >/dev/null
        return 1
    fi

    : >"$LOG"
    # The log file gets every line; stdout is not needed a second time.
    nohup mono "$EXE" "$SIDE" "$LOG" >/dev/null 2>>"$LOG" </dev/null &
    local device_pid=$!
    echo "device $device_pid" >>"$PIDFILE"
    for _ in $(seq 1 100); do
        grep -q "stand-in started" "$LOG" 2>/dev/null && break
        alive "$device_pid" || break
        sleep 0.1
    done
    if ! alive "$device_pid"; then
        echo "error: the stand-in ended at once (see $LOG)" >&2
        stop >/dev/null
        return 1
    fi

    echo "socat pid $socat_pid: $PORT <-> $SIDE (log $SOCAT_LOG)"
    echo "stand-in pid $device_pid on $SIDE (log $LOG)"
    echo "pid file $PIDFILE; stop with: $0 stop"
}

case "${1:-start}" in
    start) start ;;
    stop) stop ;;
    status) status ;;
    *) echo "usage: $0 [start|stop|status]" >&2; exit 2 ;;
esac
