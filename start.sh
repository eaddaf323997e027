#!/usr/bin/env bash
# Starts Hanumaan Jyotish on Mono against the SQL Server stand-in, which first runs the schema and
# the scripts of rows given: bash start.sh [rows.sql ...]. With no DISPLAY it runs under Xvfb.
set -euo pipefail
root="$(dirname "$0")"
dotnet build "$root/src/HanumaanJyotish.vbproj"
stub=$(bash "$root/stubs/SqlServer/start.sh" "$root/src/Schema.sql" "$@")
trap 'kill "$stub"' EXIT
if [ -n "${DISPLAY:-}" ]; then
  mono "$root/src/bin/Debug/net48/HanumaanJyotish.exe"
else
  xvfb-run -a -s "-screen 0 1280x1024x24" mono "$root/src/bin/Debug/net48/HanumaanJyotish.exe"
fi
