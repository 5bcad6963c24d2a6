#!/usr/bin/env bash
# Builds the program, the tests and the stand-ins, then runs the tests under Xvfb. The tests start
# the radio stand-in on a pseudo-terminal cable themselves; ptyserial.so is preloaded so that Mono
# opens the cable's end as a serial port.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/SMP328U04.Tests.vbproj
out=tests/bin/Debug/net48
gcc -shared -fPIC -o $out/ptyserial.so stubs/ptyserial.c -ldl
runner=$(find ~/.nuget/packages/xunit.runner.console/2.9.3 -name xunit.console.exe -path '*net48*' | head -n 1)
trap 'pkill -f smp328u04-tests-tty || true' EXIT
cd $out
LD_PRELOAD=$PWD/ptyserial.so MONO_IOMAP=all xvfb-run -a mono "$runner" SMP328U04.Tests.dll "$@"
