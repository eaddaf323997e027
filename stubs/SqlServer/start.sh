#!/usr/bin/env bash
# Builds the SQL Server stand-in and starts it in the background on 127.0.0.1:1433 with the SQL
# scripts given, waits until it reports that it listens and prints its process ID.
set -euo pipefail
here="$(cd "$(dirname "$0")" && pwd)"
log="$here/bin/run/stand-in.log"
dotnet build "$here/SqlServer.vbproj" -o "$here/bin/run" >&2
: > "$log"
dotnet "$here/bin/run/SqlServer.dll" "$@" > "$log" 2>&1 &
pid=$!
for _ in $(seq 150); do
  if grep -q "^SQL Server stand-in listening" "$log"; then echo "$pid"; exit 0; fi
  kill -0 "$pid" 2>/dev/null || break
  sleep 0.2
done
cat "$log" >&2
exit 1
