#!/usr/bin/env bash
# ./run.sh test builds the program and runs its tests under Xvfb; ./run.sh start builds and starts it.
# Either first installs with apt-get what a new machine lacks.
set -euo pipefail
cd "$(dirname "$0")"
need=()
command -v mono >/dev/null || need+=(mono-complete)
command -v xvfb-run >/dev/null || need+=(xvfb xauth)
if [ ${#need[@]} -gt 0 ]; then
    apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y "${need[@]}"
fi
case "${1:-}" in
    test) xvfb-run -a dotnet test tests ;;
    start)
        dotnet build src
        if [ -n "${DISPLAY:-}" ]; then
            mono src/bin/Debug/net48/ControlarArduino.exe
        else
            xvfb-run -a mono src/bin/Debug/net48/ControlarArduino.exe
        fi ;;
    *) echo "usage: $0 test|start" >&2; exit 2 ;;
esac
