#!/usr/bin/env bash
# Builds the solution and runs the tests (the SQL Server stand-in is started first when it is there).
set -euo pipefail
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
dotnet build TELRAREL.slnx -nologo -v q
if [ -x scripts/db-up.sh ]; then scripts/db-up.sh; fi
xvfb-run -a dotnet test TELRAREL.slnx --no-build -nologo
