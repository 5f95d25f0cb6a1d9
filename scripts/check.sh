#!/bin/bash
# Builds everything and runs all tests, on a newly loaded private PostgreSQL (scripts/db.sh).
set -e
ROOT=$(cd "$(dirname "$0")/.." && pwd)
bash "$ROOT/scripts/db.sh"
dotnet build "$ROOT/tests/FennorenTITransaction.Tests.vbproj" -nologo -v q -clp:ErrorsOnly
mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    "$ROOT/tests/bin/FennorenTITransaction.Tests.dll" -noshadow
