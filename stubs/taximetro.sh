#!/usr/bin/env bash
# Starts the taxímetro stand-in: builds it and its preload library (modemlines.c), joins it by
# socat to a pseudo-terminal linked at /dev/ttyUSB0, left running in the background. Given a
# command, it runs that command with the library preloaded and TAXIMETRO_LOG set, then stops it.
set -euo pipefail
stubs=$(cd "$(dirname "$0")" && pwd)
cd "$stubs"
dotnet build -nologo -v q Taximetro/Taximetro.vbproj >/dev/null
mkdir -p bin
gcc -shared -fPIC -o bin/libmodemlines.so modemlines.c -ldl
export TAXIMETRO_LOG=${TAXIMETRO_LOG:-$PWD/bin/taximetro.log}
: > "$TAXIMETRO_LOG"
socat PTY,link=/dev/ttyUSB0,raw,echo=0 EXEC:"mono $PWD/Taximetro/bin/Debug/net48/Taximetro.exe" &
socat_pid=$!
for _ in $(seq 50); do [ -e /dev/ttyUSB0 ] && break; sleep 0.1; done
[ $# -gt 0 ] || exit 0
trap 'kill "$socat_pid" 2>/dev/null || true' EXIT
cd "$OLDPWD"
LD_PRELOAD=$stubs/bin/libmodemlines.so "$@"
