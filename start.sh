#!/usr/bin/env bash
# Starts garmeTro the way the records program would: MariaDB and the schema, the agency stand-in,
# then the program under Mono. Arguments go to the program: none, "token", or "info <yyyyMMdd> <group> <code>".
set -e
cd "$(dirname "$0")"
bash src/db/up.sh
dotnet build src/garmeTro.vbproj -nologo -v q -clp:ErrorsOnly
dotnet build stubs/AgencyServer/AgencyServer.vbproj -nologo -v q -clp:ErrorsOnly
export WINHTTP_BASE_URL=${WINHTTP_BASE_URL:-http://127.0.0.1:8089}
if ! (exec 3<>/dev/tcp/127.0.0.1/8089) 2>/dev/null; then
  mkdir -p agency-data
  mono stubs/AgencyServer/bin/Debug/net48/AgencyServer.exe --port 8089 --data agency-data >> agency.log 2>&1 &
  sleep 1
fi
exec mono src/bin/Debug/net48/garmeTro.exe "$@"
