#!/usr/bin/env bash
# ./wwsbatch.sh test          installs what is missing, builds everything and runs the tests
# ./wwsbatch.sh start [INI]   installs what is missing, builds and starts the program
set -euo pipefail
cd "$(dirname "$0")"

need=()
command -v mono >/dev/null || need+=(mono-complete)
command -v xvfb-run >/dev/null || need+=(xvfb xauth)
if [ ${#need[@]} -gt 0 ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null
fi

dotnet build wwsbatch.slnx -v q -nologo -clp:ErrorsOnly
export MONO_IOMAP=all

case "${1:-}" in
    test)
        timeout 1200 xvfb-run -a dotnet test wwsbatch.slnx --no-build
        ;;
    start)
        shift
        bash stubs/printer.sh
        export PATH="$PWD/stubs/bin:$PATH"
        cd src/bin/Debug/net48
        if [ -n "${DISPLAY:-}" ]; then exec mono wwsbatch.exe "$@"; fi
        exec xvfb-run -a mono wwsbatch.exe "$@"
        ;;
    *)
        sed -n '2,3p' "$0"
        exit 2
        ;;
esac
