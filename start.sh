#!/bin/sh
# Starts the program against the HS3 probe stand-in, under Xvfb where there is no display.
cd "$(dirname "$0")"
[ -f src/bin/Debug/net48/HS3.exe ] || dotnet build -v q src/HS3.vbproj >/dev/null
if [ -z "$DISPLAY" ]; then set -- xvfb-run -a -s "-screen 0 1280x1024x24"; else set --; fi
exec "$@" stubs/with-probe.sh mono src/bin/Debug/net48/HS3.exe
