#!/usr/bin/env bash
# Builds the program, the engine stand-in and the tests, then runs the tests under Mono with the
# stand-in engine. Needs a display (Xvfb). Ends with the line "N passed, N failed".
set -u
cd "$(dirname "$0")"
dotnet build -nologo -v q BraviNo.Tests.vbproj || exit 1
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
runner="$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
out=$(mktemp)
MONO_BROWSER_ENGINE=webkit FONTCONFIG_FILE="$PWD/bin/Debug/net48/fonts.conf" mono "$runner" bin/Debug/net48/BraviNo.Tests.dll -noshadow -parallel none "$@" 2>&1 | tee "$out"
summary=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*' "$out" | tail -1)
rm -f "$out"
[ -n "$summary" ] || { echo "0 passed, 1 failed"; exit 1; }
read -r total errors failed <<<"$(echo "$summary" | tr -dc '0-9 ' | xargs)"
echo "$((total - failed)) passed, $((failed + errors)) failed"
[ "$failed" -eq 0 ] && [ "$errors" -eq 0 ]
