#!/bin/sh
# Starts the device stand-in on 127.0.0.1:49153, links the serial port /dev/ttyS80 to it with
# socat, and runs the program from its output folder (under Xvfb when there is no display).
# Builds nothing: build first (see README). Stops the device and socat when the program exits.
cd "$(dirname "$0")" || exit 1
PORT=49153
SERIAL=/dev/ttyS80
LOG=${TMPDIR:-/tmp}/device-stand-in.log
SOCAT_PID=${TMPDIR:-/tmp}/device-stand-in-socat.pid

mono stubs/Device/bin/Debug/net48/Device.exe $PORT >"$LOG" 2>&1 &
device=$!
loop=
cleanup() {
    [ -n "$loop" ] && kill "$loop" 2>/dev/null
    [ -s "$SOCAT_PID" ] && kill "$(cat "$SOCAT_PID")" 2>/dev/null
    kill "$device" 2>/dev/null
    rm -f "$SOCAT_PID"
}
trap cleanup EXIT
trap 'exit 130' INT TERM

i=0
until grep -q "listening" "$LOG" 2>/dev/null; do
    if ! kill -0 "$device" 2>/dev/null || [ $i -ge 100 ]; then
        echo "The device stand-in did not start:" >&2; cat "$LOG" >&2; exit 1
    fi
    i=$((i + 1)); sleep 0.2
done
echo "Device stand-in on 127.0.0.1:$PORT (log: $LOG)"

# socat holds the pseudo-terminal's slave side open itself, so the link survives the program
# closing and reopening the port; the loop only restarts socat if its TCP link to the device drops.
if [ "$(id -u)" = 0 ] && command -v socat >/dev/null; then
    (while :; do
        socat pty,link=$SERIAL,raw,echo=0 tcp:127.0.0.1:$PORT &
        echo $! >"$SOCAT_PID"; wait $!; sleep 1
    done) &
    loop=$!
    sleep 0.5
    echo "Serial port $SERIAL linked to the device stand-in"
else
    echo "Serial link skipped (needs root and socat); use Connection Type > Network."
fi

cd src/bin/Debug/net48 || exit 1
if [ -z "$DISPLAY" ]; then
    MONO_IOMAP=all xvfb-run -a mono MJEX2.exe
else
    MONO_IOMAP=all mono MJEX2.exe
fi
