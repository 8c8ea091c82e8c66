#!/usr/bin/env bash
# Builds the solution and runs the tests (the SQL Server stand-in is started first when it is there).
set -euo pipefail
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
dotnet build TELRAREL.slnx -nologo -v q
if [ -x scripts/db-up.sh ]; then scripts/db-up.sh; fi
log=$(mktemp)
set +e
xvfb-run -a dotnet test TELRAREL.slnx --no-build -nologo 2>&1 | tee "$log"
rc=${PIPESTATUS[0]}
set -e
# the plain closing line: N passed, N failed
sed -n 's/.*Failed: *\([0-9]*\), Passed: *\([0-9]*\), Skipped: *\([0-9]*\).*/\2 passed, \1 failed, \3 skipped/p' "$log" | tail -1
rm -f "$log"
exit "$rc"
