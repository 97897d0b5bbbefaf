#!/usr/bin/env bash
# The test command: builds the program, the stand-ins and the tests, runs the tests under Mono
# (in Xvfb where there is no display) and ends with a line "N passed, N failed".
set -u
cd "$(dirname "$0")/.."
dotnet build PCHost1.sln -nologo -clp:ErrorsOnly || { echo "0 passed, 1 failed"; exit 1; }
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: *//')
runner="$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
display=()
[ -n "${DISPLAY:-}" ] || display=(xvfb-run -a -s "-screen 0 1600x1200x24")
export TMPDIR; TMPDIR=$(mktemp -d)
out="$TMPDIR/out.txt"
MONO_IOMAP=all timeout 1200 "${display[@]}" mono "$runner" tests/PCHost1.Tests/bin/Debug/net48/PCHost1.Tests.dll \
  -parallel none -noshadow | tee "$out"
rc=${PIPESTATUS[0]}
summary=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' "$out" | tail -1)
read -r total errors failed skipped <<< "$(echo "$summary" | tr -dc '0-9 ' | tr -s ' ')"
rm -rf "$TMPDIR"
if [ -z "$summary" ]; then echo "0 passed, 1 failed"; exit 1; fi
echo "$((total - errors - failed - skipped)) passed, $((errors + failed)) failed"
exit "$rc"
