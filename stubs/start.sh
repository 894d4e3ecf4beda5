#!/usr/bin/env bash
# Starts the stand-ins from stubs/ on this machine (127.0.0.1 and localhost only), then the program
# in a run folder that holds the connection file, the stand-ins' state and the service event log.
# Usage: bash stubs/start.sh [run folder]   (default: ./run)
set -euo pipefail
root="$(cd "$(dirname "$0")/.." && pwd)"
run="${1:-$root/run}"
mkdir -p "$run" && run="$(cd "$run" && pwd)"
bin=bin/Debug/net48
[ -f "$root/002_VelveVel/src/$bin/VelveVel.exe" ] && [ -f "$root/stubs/NorleTraDatastore/$bin/NorleTraDatastore.exe" ] \
  || dotnet build "$root/NorleTra.sln"
bash "$root/stubs/NorleTraDatastore/make-certificate.sh" 18443

export MONO_EVENTLOG_TYPE="local:$run/eventlog" SC_STATE_FILE="$run/services.json" PATH="$root/stubs/ServiceControl:$PATH"
# The service log exists on a NorleTra unit; the service writes to it once it runs.
mkdir -p "$run/eventlog/InV-Central Satellite Service"
datastore="$root/stubs/NorleTraDatastore/$bin/NorleTraDatastore.exe"
trap 'kill $(jobs -p) 2>/dev/null || true' EXIT
mono "$datastore" --url http://127.0.0.1:18080/ --user norletra --password LocalPass1 --state "$run/datastore.json" \
  --connection-file "$run/C:\\ProgramData\\NorleTra Ltd\\NorleTra Core\\1.0.0.0\\ConnectionSettings.norleTra" &
mono "$datastore" --url https://localhost:18443/ --user central --password CentralPass1 --state "$run/central.json" &
mono "$root/stubs/NorleTraSignIn/$bin/NorleTraSignIn.exe" --url http://127.0.0.1:18099/ --user manager --password ManagerPass1 &
for port in 18080 18443 18099; do
  for _ in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/$port) 2>/dev/null && break; sleep 0.2; done
done

cd "$run"
mono "$root/002_VelveVel/src/$bin/VelveVel.exe"
