#!/bin/sh
# Builds everything and runs all tests against the probe stand-in, under Xvfb.
cd "$(dirname "$0")"
export HS3_REGISTERS="${TMPDIR:-/tmp}/hs3-test-registers.txt" MONO_IOMAP=all
cp stubs/probe-registers.txt "$HS3_REGISTERS"
exec xvfb-run -a -s "-screen 0 1280x1024x24" stubs/with-probe.sh dotnet test tests/HS3.Tests.vbproj "$@"
