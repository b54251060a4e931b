#!/usr/bin/env bash
# Builds the program and its tests, then runs every test under Mono and Xvfb.
# Prints the runner's result as "N passed, N failed"; exits non-zero when a test fails.
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/FlyffCharacterSimulator.Tests.vbproj -c Release -nologo -v q || exit 1
packages=$(dotnet nuget locals global-packages --list | sed 's/^[^:]*: *//')
runner="$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
dll="$PWD/tests/bin/Release/net48/FlyffCharacterSimulator.Tests.dll"
export PATH="$PWD/stubs:$PATH" MONO_IOMAP=all
log=$(mktemp)
# Each run starts in an empty folder, since the program reads and writes chars.txt where it runs.
(cd "$(mktemp -d)" && timeout 1800 xvfb-run -a mono "$runner" "$dll" -noshadow -parallel none) 2>&1 | tee "$log"
rc=${PIPESTATUS[0]}
line=$(grep -Eo 'Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+' "$log" | tail -n 1)
if [ -z "$line" ]; then echo "0 passed, 1 failed"; exit 1; fi
read -r total errors failed skipped < <(echo "$line" | grep -Eo '[0-9]+' | tr '\n' ' ')
echo "$((total - failed - skipped)) passed, $((failed + errors)) failed, $skipped skipped"
[ "$rc" -eq 0 ] && [ "$failed" -eq 0 ] && [ "$errors" -eq 0 ]
