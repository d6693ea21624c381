#!/usr/bin/env bash
# ./run.sh test builds the program and runs its tests under Xvfb; ./run.sh start builds and starts it
# beside the Arduino stand-in. Either first installs with apt-get what a new machine lacks, and builds
# the modem-line library that both preload (stubs/).
set -euo pipefail
cd "$(dirname "$0")"
need=()
command -v mono >/dev/null || need+=(mono-complete)
command -v xvfb-run >/dev/null || need+=(xvfb xauth)
command -v socat >/dev/null || need+=(socat)
command -v gcc >/dev/null || need+=(gcc)
if [ ${#need[@]} -gt 0 ]; then
    apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y "${need[@]}"
fi
gcc -shared -fPIC -o stubs/modemlines.so stubs/modemlines.c -ldl
export LD_PRELOAD="$PWD/stubs/modemlines.so"
# -noreset: a server that resets as a client leaves refuses the next one that connects meanwhile.
xvfb=(xvfb-run -a -s "-screen 0 1024x768x24 -noreset")
case "${1:-}" in
    test) "${xvfb[@]}" dotnet test tests ;;
    start)
        dotnet build src
        stubs/arduino.sh /tmp/arduino &
        board=$!
        trap 'kill $board' EXIT
        echo "Arduino stand-in: type /tmp/arduino as the port name; the letters it receives print here."
        if [ -n "${DISPLAY:-}" ]; then
            mono src/bin/Debug/net48/ControlarArduino.exe
        else
            "${xvfb[@]}" mono src/bin/Debug/net48/ControlarArduino.exe
        fi ;;
    *) echo "usage: $0 test|start" >&2; exit 2 ;;
esac
