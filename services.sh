# Sourced by start.sh and tests/run.sh from the repository root. start_services DB LOG builds the
# SQL Server stand-in and starts it on 127.0.0.1 (port CONTACTNET_SQL_PORT, default 1433) when
# nothing listens there, on database DB (made from src/Database/ContactNet.sql when new), its
# output going to LOG; it starts a virtual display when none is set. What it started is stopped
# when the calling script ends.
PORT=${CONTACTNET_SQL_PORT:-1433}
started=()
trap 'for p in "${started[@]}"; do kill "$p" 2>/dev/null; done' EXIT

start_services() {
  dotnet build stubs/SqlServer/SqlServer.vbproj -c Release -v q -nologo || exit 1
  if ! (exec 3<>/dev/tcp/127.0.0.1/$PORT) 2>/dev/null; then
    dotnet stubs/SqlServer/bin/Release/net10.0/SqlServer.dll --port "$PORT" --db "$1" --schema "$PWD/src/Database/ContactNet.sql" > "$2" 2>&1 &
    started+=($!)
    for i in $(seq 1 100); do (exec 3<>/dev/tcp/127.0.0.1/$PORT) 2>/dev/null && break; sleep 0.2; done
  fi
  if [ -z "${DISPLAY:-}" ]; then
    local n=97
    while [ -e /tmp/.X$n-lock ]; do n=$((n + 1)); done
    Xvfb :$n -screen 0 1280x1024x24 -nolisten tcp > /dev/null 2>&1 &
    started+=($!)
    export DISPLAY=:$n
    sleep 1
  fi
}
