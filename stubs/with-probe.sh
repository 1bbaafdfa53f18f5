#!/bin/sh
# Runs a command (the program, or the tests) against the HS3 probe stand-in: builds the stand-in
# and the pty shim if needed, joins the stand-in to a pseudo-terminal linked at $HS3_PORT
# (default /dev/ttyUSB0) with socat, and puts the host-program stand-ins in bin/ first on PATH.
# The stand-in's registers are in $HS3_REGISTERS (default probe-registers.txt beside this file).
set -e
HERE=$(cd "$(dirname "$0")" && pwd)
PORT=${HS3_PORT:-/dev/ttyUSB0}
export HS3_STUBS="$HERE" HS3_PORT=$PORT HS3_REGISTERS=${HS3_REGISTERS:-$HERE/probe-registers.txt}
[ -f "$HERE/ptyshim.so" ] || gcc -shared -fPIC -o "$HERE/ptyshim.so" "$HERE/ptyshim.c" -ldl
[ -f "$HERE/Probe/bin/Debug/net48/HS3Probe.exe" ] || dotnet build -v q "$HERE/Probe/HS3Probe.vbproj" >/dev/null
socat PTY,link="$PORT",raw,echo=0 EXEC:"mono $HERE/Probe/bin/Debug/net48/HS3Probe.exe $HS3_REGISTERS" &
SOCAT=$!
while [ ! -e "$PORT" ]; do sleep 0.1; done
# Holding the pty open keeps socat alive when the program closes the port and opens it again.
sleep infinity <>"$PORT" &
HOLD=$!
trap 'kill $HOLD $SOCAT 2>/dev/null; rm -f "$PORT"' EXIT
export LD_PRELOAD="$HERE/ptyshim.so${LD_PRELOAD:+:$LD_PRELOAD}" MONO_IOMAP=all PATH="$HERE/bin:$PATH"
set +e
"$@"
