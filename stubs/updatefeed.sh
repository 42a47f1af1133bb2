#!/usr/bin/env bash
# Starts (or stops) the update feed stand-in: a plain local web server (python3 -m http.server,
# bound to 127.0.0.1) that serves stubs/UpdateFeed/, so that the program's update check
# (CheckForUpdates, My.Settings.UpdateFeedUrl, default http://localhost:8765/update.txt) reads
# UpdateFeed/update.txt: line 1 the newest PC software version, line 2 the newest firmware.
#
#   stubs/updatefeed.sh          start it (nothing to do when it is already running)
#   stubs/updatefeed.sh stop     stop it (by the PID in the pid file)
#   stubs/updatefeed.sh status   say whether it is running
#
# Settings through the environment:
#   FEED_PORT  port              (default 8765)
#   FEED_LOG   server log file   (default /tmp/updatefeed.log)
#   FEED_PID   pid file          (default /tmp/updatefeed.pid)
set -euo pipefail

DIR="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)/UpdateFeed"
PORT="${FEED_PORT:-8765}"
LOG="${FEED_LOG:-/tmp/updatefeed.log}"
PIDFILE="${FEED_PID:-/tmp/updatefeed.pid}"

pid() { [ -f "$PIDFILE" ] && cat "$PIDFILE" || true; }
alive() { [ -n "${1:-}" ] && kill -0 "$1" 2>/dev/null; }

case "${1:-start}" in
    start)
        if alive "$(pid)"; then echo "update feed running (pid $(pid)) on port $PORT"; exit 0; fi
        if (exec 3<>"/dev/tcp/127.0.0.1/$PORT") 2>/dev/null; then echo "error: port $PORT is in use; set FEED_PORT" >&2; exit 1; fi
        nohup python3 -m http.server "$PORT" --bind 127.0.0.1 --directory "$DIR" >"$LOG" 2>&1 </dev/null &
        echo $! >"$PIDFILE"
        for _ in $(seq 1 50); do
            (exec 3<>"/dev/tcp/127.0.0.1/$PORT") 2>/dev/null && break
            alive "$(pid)" || break
            sleep 0.1
        done
        if ! alive "$(pid)"; then echo "error: the update feed server ended at once (see $LOG)" >&2; rm -f "$PIDFILE"; exit 1; fi
        echo "update feed pid $(pid): http://localhost:$PORT/update.txt from $DIR (log $LOG)"
        ;;
    stop)
        if alive "$(pid)"; then kill "$(pid)"; echo "stopped update feed (pid $(pid))"; fi
        rm -f "$PIDFILE"
        ;;
    status)
        if alive "$(pid)"; then echo "update feed running (pid $(pid))"; else echo "update feed not running"; exit 1; fi
        ;;
    *) echo "usage: $0 [start|stop|status]" >&2; exit 2 ;;
esac
