#!/usr/bin/env bash
# Builds the program and runs its tests on an Xvfb display, against the SQL Server stand-in.
set -euo pipefail
cd "$(dirname "$0")/.."
stub=$(bash stubs/SqlServer/start.sh src/Schema.sql)
# Xvfb writes its display number to fd 3 once it accepts connections.
display=$(mktemp)
Xvfb -displayfd 3 -screen 0 1280x1024x24 3>"$display" 2>/dev/null &
xvfb=$!
trap 'kill "$stub" "$xvfb"; rm -f "$display"' EXIT
for _ in $(seq 100); do [ -s "$display" ] && break; sleep 0.1; done
export DISPLAY=":$(cat "$display")"
timeout 20m dotnet test tests/HanumaanJyotish.Tests
