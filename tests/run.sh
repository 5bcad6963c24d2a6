#!/usr/bin/env bash
# Builds the program, the tests and the stand-ins, then runs the tests under Xvfb with the radio
# stand-in on a pseudo-terminal cable (/dev/ttyUSB0), as stubs/run-with-radio.sh does for a person.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/SMP328U04.Tests.vbproj
export MONO_IOMAP=all
runner=$(find ~/.nuget/packages/xunit.runner.console/2.9.3 -name xunit.console.exe -path '*net48*' | head -n 1)
cd tests/bin/Debug/net48
xvfb-run -a mono "$runner" SMP328U04.Tests.dll
