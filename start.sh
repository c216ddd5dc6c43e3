#!/usr/bin/env bash
# Builds and starts ContactNet: starts the SQL Server stand-in first when nothing listens on its port
# (database file ContactNet.db beside this script, made from src/Database/ContactNet.sql when missing),
# and a virtual display when none is set. Stops what it started when the program ends.
set -u
cd "$(dirname "$0")"
ROOT=$(pwd)
PORT=${CONTACTNET_SQL_PORT:-1433}
started=()
cleanup() { for p in "${started[@]}"; do kill "$p" 2>/dev/null; done; }
trap cleanup EXIT
dotnet build stubs/SqlServer/SqlServer.vbproj -c Release -v q -nologo || exit 1
dotnet build src/App.vbproj -v q -nologo || exit 1
if ! (exec 3<>/dev/tcp/127.0.0.1/$PORT) 2>/dev/null; then
  dotnet stubs/SqlServer/bin/Release/net10.0/SqlServer.dll --port "$PORT" --db "$ROOT/ContactNet.db" --schema "$ROOT/src/Database/ContactNet.sql" &
  started+=($!)
  for i in $(seq 1 100); do (exec 3<>/dev/tcp/127.0.0.1/$PORT) 2>/dev/null && break; sleep 0.2; done
fi
if [ -z "${DISPLAY:-}" ]; then
  n=98; while [ -e /tmp/.X$n-lock ]; do n=$((n + 1)); done
  Xvfb :$n -screen 0 1280x1024x24 -nolisten tcp > /dev/null 2>&1 &
  started+=($!)
  export DISPLAY=:$n
  sleep 1
fi
cd src/bin/Debug/net48 && mono ContactNet.exe
