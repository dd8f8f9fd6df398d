#!/usr/bin/env bash
# Builds everything and runs all tests under Mono, on a virtual screen (Xvfb).
set -euo pipefail
cd "$(dirname "$0")"
gcc -shared -fPIC -o stubs/ptyshim/ptyshim.so stubs/ptyshim/ptyshim.c -ldl
packages=$(dotnet nuget locals global-packages --list | sed "s/^global-packages: //")
runner="$packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
status=0
for t in 001_BCP5Control/tests/BCP5Control.Tests 002_BCP6000/tests/BCP6000.Tests; do
  dotnet build "$t.vbproj" -nologo -v q
done
# One virtual screen for all tests, kept as it is between the runs (-noreset); Xvfb writes its
# display number once it listens, and xdpyinfo waits until a client gets through.
ready=$(mktemp) log=$(mktemp)
Xvfb -displayfd 3 -noreset -screen 0 1024x768x24 -nolisten tcp 3>"$ready" 2>/dev/null &
xvfb=$!
trap 'kill $xvfb; rm -f "$ready" "$log"' EXIT
until [ -s "$ready" ]; do sleep 0.1; done
export DISPLAY=":$(cat "$ready")"
until xdpyinfo >/dev/null 2>&1; do sleep 0.1; done
# BCP6000.Tests is a program too: its Exit tests run it as a child process.
for dll in 001_BCP5Control/tests/bin/Debug/net48/BCP5Control.Tests.dll 002_BCP6000/tests/bin/Debug/net48/BCP6000.Tests.exe; do
  # Bounded: a runtime that crashes natively can hang in its crash report.
  LD_PRELOAD="$PWD/stubs/ptyshim/ptyshim.so" timeout -k 10 600 mono "$runner" "$dll" | tee -a "$log" || status=1
done
# The runners' summary lines ("Total: 10, Errors: 0, Failed: 0, Skipped: 0") added up.
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' "$log" |
  awk '{t += $1; f += $2 + $3; s += $4} END {printf "%d passed, %d failed, %d skipped\n", t - f - s, f, s}'
exit $status
