#!/usr/bin/env bash
# Builds the program, the stubs and the tests, then runs the tests under Mono and Xvfb,
# with a HOME (so a registry) of their own.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build Testy.vbproj -nologo -v q -clp:ErrorsOnly
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
testy="$PWD/bin/Debug/net48/Testy.dll"
work=$(mktemp -d)
cd "$work"
set +e
HOME="$work" MONO_IOMAP=all xvfb-run -a mono "$runner" "$testy" 2>&1 | tee wynik.txt
rc=${PIPESTATUS[0]}
set -e
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' wynik.txt |
  while read -r total errors failed skipped; do
    echo "tests: $((total - errors - failed - skipped)) passed, $((errors + failed)) failed, $skipped skipped"
  done
exit "$rc"
