#!/usr/bin/env bash
# Builds the program and runs its tests under Xvfb, against the SQL Server stand-in.
set -euo pipefail
cd "$(dirname "$0")/.."
stub=$(bash stubs/SqlServer/start.sh src/Schema.sql)
trap 'kill "$stub"' EXIT
timeout 20m xvfb-run -a dotnet test tests/HanumaanJyotish.Tests
