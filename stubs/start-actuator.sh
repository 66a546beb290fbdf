#!/bin/bash
# Stand-in for the actuator with its IrDA/Bluetooth link: builds what is missing, links a pty pair
# with socat (end A = the program's COM port, end B = the stand-in) and runs Actuator/ on end B.
#   stubs/start-actuator.sh [--bt] [--switch N] [--params FILE] [--id FULLID]   foreground, Ctrl-C stops all
#   stubs/start-actuator.sh --background [options]                 returns when ready (pids in DIR/pids)
#   stubs/start-actuator.sh --stop                                 stops a background start
# DIR = $ACTUATOR_DIR or /tmp/smarttool-actuator. The program then needs
#   export LD_PRELOAD=DIR/modemlines.so   and COM=DIR/A (smart.ini or Options).
set -e
STUBS=$(cd "$(dirname "$0")" && pwd)
DIR=${ACTUATOR_DIR:-/tmp/smarttool-actuator}
mkdir -p "$DIR"

stop() {
    if [ -f "$DIR/pids" ]; then
        kill $(cat "$DIR/pids") 2>/dev/null || true
        # socat removes its links when it ends: wait, so that it cannot remove those of a new start
        for p in $(cat "$DIR/pids"); do
            for i in $(seq 100); do kill -0 "$p" 2>/dev/null || break; sleep 0.05; done
        done
    fi
    rm -f "$DIR/pids"
}
if [ "$1" = "--stop" ]; then stop; exit 0; fi
BG=0
if [ "$1" = "--background" ]; then BG=1; shift; fi
stop

SO=$DIR/modemlines.so
if [ ! -f "$SO" ] || [ "$STUBS/modemlines/modemlines.c" -nt "$SO" ]; then
    gcc -shared -fPIC -O2 -o "$SO" "$STUBS/modemlines/modemlines.c" -ldl
fi
EXE=$DIR/build/Actuator.exe
if [ ! -f "$EXE" ] || [ -n "$(find "$STUBS/Actuator" -type f -newer "$EXE")" ]; then
    dotnet build "$STUBS/Actuator/Actuator.vbproj" -o "$DIR/build" -p:BaseIntermediateOutputPath="$DIR/obj/" > "$DIR/build.log" 2>&1 \
        || { cat "$DIR/build.log"; exit 1; }
fi

rm -f "$DIR/A" "$DIR/B"
socat pty,link="$DIR/A",raw,echo=0 pty,link="$DIR/B",raw,echo=0 < /dev/null > "$DIR/socat.log" 2>&1 &
SOCAT=$!
for i in $(seq 50); do [ -e "$DIR/B" ] && break; sleep 0.1; done
echo "COM port: $DIR/A   (program: export LD_PRELOAD=$SO)"

if [ $BG = 1 ]; then
    LD_PRELOAD=$SO nohup mono "$EXE" "$DIR/B" "$@" < /dev/null > "$DIR/actuator.log" 2>&1 &
    echo "$! $SOCAT" > "$DIR/pids"
    for i in $(seq 100); do grep -q ready "$DIR/actuator.log" && break; sleep 0.1; done
    cat "$DIR/actuator.log"
    grep -q ready "$DIR/actuator.log"
else
    LD_PRELOAD=$SO mono "$EXE" "$DIR/B" "$@" &
    echo "$! $SOCAT" > "$DIR/pids"
    trap 'stop; exit 0' INT TERM
    wait $! || true
    stop
fi
