#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, then runs the tests under Xvfb and prints
# "N passed, N failed" alone on the last line.
set -e
cd "$(dirname "$0")/.."
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null || [ ! -f /usr/lib/mono/4.5/Mono.Data.Sqlite.dll ]; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y mono-complete xvfb
fi
dotnet build tests/Missions.Tests.vbproj
cd tests/bin/Debug/net48
set +e
MONO_IOMAP=all LANG=ar_SY.UTF-8 timeout -k 10 2400 xvfb-run -a mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/nunit.consolerunner/3.16.3/tools/nunit3-console.exe" Missions.Tests.dll --noresult --labels=Before --workers=1 > console.log 2>&1
code=$?
cat console.log
summary=$(grep -m1 "Test Count:" console.log)
passed=$(echo "$summary" | sed -E 's/.*Passed: ([0-9]+).*/\1/')
failed=$(echo "$summary" | sed -E 's/.*Failed: ([0-9]+).*/\1/')
echo "${passed:-0} passed, ${failed:-0} failed"
[ -n "$summary" ] && [ "$code" -eq 0 ] && [ "${passed:-0}" -gt 0 ]
