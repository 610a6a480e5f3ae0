#!/usr/bin/env bash
# Installs what is missing (Debian packages), restores, builds the solution and runs every test under Mono.
# Prints a last line "N passed, N failed" summed over the test projects.
set -euo pipefail
cd "$(dirname "$0")/.."
bash scripts/setup.sh
source scripts/lib.sh
out=$(mktemp)
set +e
dotnet test Backend.slnx --no-build 2>&1 | tee "$out"
rc=${PIPESTATUS[0]}
set -e
passed=$(grep -oE 'Passed: +[0-9]+' "$out" | awk '{s+=$2} END {print s+0}')
failed=$(grep -oE 'Failed: +[0-9]+' "$out" | awk '{s+=$2} END {print s+0}')
rm -f "$out"
echo "$passed passed, $failed failed"
exit $rc
