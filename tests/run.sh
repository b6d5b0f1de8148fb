#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, then runs every test under Mono and Xvfb.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/QMA.Tests.vbproj -nologo -v q
gcc -shared -fPIC -O2 -o stubs/ptyserial.so stubs/ptyserial.c -ldl
out=tests/bin/Debug/net48
runner=$(find ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472 -name xunit.console.exe)
cd "$out"
set +e
LD_PRELOAD="$PWD/../../../../stubs/ptyserial.so" MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" \
  mono "$runner" QMA.Tests.dll -appdomains required -noshadow -parallel none | tee /tmp/qma-tests.log
status=${PIPESTATUS[0]}
set -e
# The plain closing line: N passed, N failed.
awk '/Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+/ {
  gsub(",", ""); for (i = 1; i <= NF; i++) { if ($i == "Total:") t = $(i+1); if ($i == "Errors:") e = $(i+1); if ($i == "Failed:") f = $(i+1); if ($i == "Skipped:") s = $(i+1) }
  print (t - e - f - s) " passed, " (e + f) " failed, " s " skipped" }' /tmp/qma-tests.log
exit "$status"
