#!/usr/bin/env bash
# Builds the library, the stand-ins, the example and the tests, starts the services, and runs the
# tests under Mono from the test output folder (the library reads its templates from there).
set -euo pipefail
root=$(cd "$(dirname "$0")/.." && pwd)
dotnet build "$root/CreatePdfForm.sln" -nologo -v q
bash "$root/scripts/services.sh"
cd "$root/tests/bin/Debug/net48"
log=$(mktemp)
set +e
mono xunit.console.exe CreatePdfForm.Tests.dll -noappdomain | tee "$log"
rc=${PIPESTATUS[0]}
set -e
sed -nE 's/.*Total: ([0-9]+), Errors: ([0-9]+), Failed: ([0-9]+), Skipped: ([0-9]+).*/\1 \2 \3 \4/p' "$log" |
  while read -r total errors failed skipped; do
    echo "tests: $((total - errors - failed - skipped)) passed, $((errors + failed)) failed, $skipped skipped"
  done
exit "$rc"
