#!/usr/bin/env bash
# The test command: builds everything, starts the stand-ins on loopback, runs all tests under
# Mono and stops the stand-ins again.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build BackEnd.slnx

# The Telvino database stand-in: PostgreSQL with the telvino role, database and schema.
bash stubs/telvino-db/setup.sh
export TELVINO_DB="Host=127.0.0.1;Port=5432;Database=telvino;Username=telvino;Password=telvino"

# The Telvino web-service stand-in, stopped by its process id when this script ends.
ws_port=${TELVINO_WS_PORT:-5088}
export TELVINO_WS_URL="http://127.0.0.1:$ws_port/"
dotnet stubs/telvino-ws/bin/Debug/net10.0/telvino-ws.dll --urls "http://127.0.0.1:$ws_port" > "${TMPDIR:-/tmp}/telvino-ws.log" 2>&1 &
ws_pid=$!
trap 'kill $ws_pid' EXIT
for _ in $(seq 60); do
  (exec 3<>"/dev/tcp/127.0.0.1/$ws_port") 2>/dev/null && break
  sleep 0.5
done

dotnet test BackEnd.slnx --no-build
