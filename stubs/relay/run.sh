#!/bin/sh
# Starts AlvaRex against the relay stand-in (a plain stand-in for the protection relay device,
# not its firmware) on a virtual serial line:
#   1. builds ptyioctl.so (and relay.exe) when missing,
#   2. makes the line with socat: the program's end is linked as $PORT (default /dev/ttyUSB0,
#      so it shows in the program's port list), the stand-in's end in a temporary folder,
#   3. starts the stand-in on its end, with this script's arguments passed through,
#   4. starts AlvaRex (under xvfb-run -a when DISPLAY is unset) and, when it exits, stops the
#      stand-in and socat.
# Example: stubs/relay/run.sh --address 1 --device 00020300 --version 00011000 --records 5
# Environment: PORT (program side of the line), RELAY_LOG (file for the stand-in's messages).
set -eu

HERE=$(cd "$(dirname "$0")" && pwd)
ROOT=$(cd "$HERE/../.." && pwd)
PORT=${PORT:-/dev/ttyUSB0}
PRELOAD="$HERE/ptyioctl.so"
RELAY_EXE="$HERE/bin/Debug/net48/relay.exe"
APP_DIR="$ROOT/AlvaRex/src/bin/Debug/net48"
APP_EXE="$APP_DIR/AlvaRex.exe"

if [ ! -f "$PRELOAD" ]; then
    gcc -shared -fPIC -o "$PRELOAD" "$HERE/ptyioctl.c" -ldl
fi
if [ ! -f "$RELAY_EXE" ]; then
    dotnet build "$HERE/relay.vbproj"
fi
if [ ! -f "$APP_EXE" ]; then
    echo "run.sh: $APP_EXE not found; build AlvaRex first" >&2
    exit 1
fi
if [ -e "$PORT" ] && [ ! -L "$PORT" ]; then
    echo "run.sh: $PORT exists and is not a link (a real port?); choose another with PORT=..." >&2
    exit 1
fi

WORK=$(mktemp -d "${TMPDIR:-/tmp}/relay-line.XXXXXX")
RELAY_PORT="$WORK/relay"
RELAY_LOG=${RELAY_LOG:-$WORK/relay.log}
SOCAT_PID=
RELAY_PID=

cleanup() {
    if [ -n "$RELAY_PID" ]; then kill "$RELAY_PID" 2>/dev/null || true; fi
    if [ -n "$SOCAT_PID" ]; then kill "$SOCAT_PID" 2>/dev/null || true; fi
    if [ -n "$RELAY_PID" ]; then wait "$RELAY_PID" 2>/dev/null || true; fi
    if [ -n "$SOCAT_PID" ]; then wait "$SOCAT_PID" 2>/dev/null || true; fi
    if [ -L "$PORT" ]; then rm -f "$PORT"; fi
    rm -rf "$WORK"
}
trap cleanup EXIT
trap 'exit 130' INT
trap 'exit 143' TERM

socat "pty,raw,echo=0,link=$PORT" "pty,raw,echo=0,link=$RELAY_PORT" &
SOCAT_PID=$!
i=0
until [ -e "$PORT" ] && [ -e "$RELAY_PORT" ]; do
    i=$((i + 1))
    if [ "$i" -gt 100 ] || ! kill -0 "$SOCAT_PID" 2>/dev/null; then
        echo "run.sh: socat did not make the line" >&2
        exit 1
    fi
    sleep 0.1
done

LD_PRELOAD="$PRELOAD" mono "$RELAY_EXE" --port "$RELAY_PORT" "$@" 2>"$RELAY_LOG" &
RELAY_PID=$!
i=0
until grep -q "listening" "$RELAY_LOG" 2>/dev/null; do
    i=$((i + 1))
    if [ "$i" -gt 200 ] || ! kill -0 "$RELAY_PID" 2>/dev/null; then
        echo "run.sh: the relay stand-in did not start:" >&2
        cat "$RELAY_LOG" >&2
        exit 1
    fi
    sleep 0.1
done
cat "$RELAY_LOG"
echo "run.sh: virtual line ready, AlvaRex's port is $PORT"

cd "$APP_DIR"
if [ -z "${DISPLAY:-}" ]; then
    set -- xvfb-run -a env LD_PRELOAD="$PRELOAD" MONO_IOMAP=all mono "$APP_EXE"
else
    set -- env LD_PRELOAD="$PRELOAD" MONO_IOMAP=all mono "$APP_EXE"
fi
status=0
"$@" || status=$?
exit "$status"
