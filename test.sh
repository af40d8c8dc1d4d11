#!/usr/bin/env bash
# Builds the page and its tests, then runs every test (xunit under Mono); the page's tests run
# against the program started by start.sh on a free loopback port with a fresh database.
set -euo pipefail
root=$(cd "$(dirname "$0")" && pwd)
cd "$root"
dotnet build -nologo -v q tests/AppTests/AppTests.vbproj
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
status=0
mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" tests/AppTests/bin/AppTests.dll -noshadow | tee tests/AppTests/bin/xunit.log || status=$?
awk '/Total: / { gsub(/,/, ""); for (i = 1; i < NF; i++) n[$i] = $(i + 1)
     printf "Tests: %d passed, %d failed\n", n["Total:"] - n["Failed:"] - n["Errors:"] - n["Skipped:"], n["Failed:"] + n["Errors:"] }' tests/AppTests/bin/xunit.log
exit $status
