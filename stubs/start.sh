#!/usr/bin/env bash
# Starts the generator's stand-in and the program together. Builds the program, the stand-in
# (stubs/Generator) and the preloaded ioctl library (stubs/ptyioctl.c), joins the stand-in to a
# pseudo-terminal linked as $PORT (default /dev/ttyUSB0) with socat, then runs USG under Mono,
# under xvfb-run -a when there is no display. The stand-in logs each command it gets to this
# terminal; closing the window stops both.
set -eu
cd "$(dirname "$0")/.."
PORT=${PORT:-/dev/ttyUSB0}
gcc -shared -fPIC -o stubs/ptyioctl.so stubs/ptyioctl.c -ldl
dotnet build src -v q -nologo
dotnet build stubs/Generator -v q -nologo
socat PTY,link="$PORT",raw,echo=0 EXEC:"mono stubs/Generator/bin/Debug/net48/Generator.exe USG-4400 A0001 34.50 4400.00" &
trap 'kill $!' EXIT
display=""
[ -n "${DISPLAY:-}" ] || display="xvfb-run -a"
LD_PRELOAD="$PWD/stubs/ptyioctl.so" $display mono src/bin/Debug/net48/USG.exe
