#!/usr/bin/env bash
# Builds everything and runs all tests under Mono, on a virtual screen (xvfb).
set -euo pipefail
cd "$(dirname "$0")"
gcc -shared -fPIC -o stubs/ptyshim/ptyshim.so stubs/ptyshim/ptyshim.c -ldl
runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe
status=0
for t in 001_BCP5Control/tests/BCP5Control.Tests 002_BCP6000/tests/BCP6000.Tests; do
  dotnet build "$t.vbproj" -nologo -v q
done
for t in 001_BCP5Control/tests/BCP5Control.Tests 002_BCP6000/tests/BCP6000.Tests; do
  dll="$(dirname "$t")/bin/Debug/net48/$(basename "$t").dll"
  xvfb-run -a env LD_PRELOAD="$PWD/stubs/ptyshim/ptyshim.so" mono "$runner" "$dll" || status=1
done
exit $status
