#!/bin/bash
# Serial link to the stand-in radio (no device here): a pty at LINK whose other end is radio/.
# radio-link.sh [LINK] [IMAGE]                       link only, until killed (TERM/INT)
# radio-link.sh --program [LINK] [IMAGE]             link in the background, and the program
D=$(cd "$(dirname "$0")" && pwd)
SHIM=$D/ptyshim.so RADIO=$D/radio/bin/Debug/net48/radio.exe EXE=$D/../src/bin/Debug/net48/SMP328U04.exe
[ -f "$SHIM" ] || gcc -shared -fPIC -o "$SHIM" "$D/ptyshim.c" -ldl || exit 1
[ -f "$RADIO" ] || dotnet build -nologo -v q "$D/radio/radio.vbproj" >&2 || exit 1
if [ "$1" = --program ]; then
    shift
    [ -f "$EXE" ] || dotnet build -nologo -v q "$D/../src/SMP328U04.vbproj" >&2 || exit 1
    "$0" "$@" & link=$!
    [ -n "$DISPLAY" ] || X="xvfb-run -a"
    MONO_IOMAP=all LD_PRELOAD=$SHIM $X mono "$EXE"
    kill $link
    exit
fi
LINK=${1:-/dev/ttyUSB0} IMAGE=${2:-$D/radio.bin}
trap 'kill $s 2>/dev/null; exit 0' TERM INT
# socat ends when the program closes the port: start it again.
while :; do
    socat pty,raw,echo=0,link="$LINK",wait-slave,pty-interval=0.01 EXEC:"mono $RADIO $IMAGE" & s=$!
    wait $s || sleep 0.2
done
