#!/usr/bin/env bash
# Builds the program and the tests, brings up MariaDB and the agency stand-in, and runs the tests under Xvfb.
# The tests keep to their own databases (garmetro_test...), stand-in port (8099) and files (in tests/),
# so the program and its stand-in may run beside them.
set -euo pipefail
cd "$(dirname "$0")/.."
bash src/db/up.sh garmetro_test
dotnet build tests/garmeTro.Tests.vbproj -nologo -v q -clp:ErrorsOnly
dotnet build stubs/AgencyServer/AgencyServer.vbproj -nologo -v q -clp:ErrorsOnly
cd tests
mono ../stubs/AgencyServer/bin/Debug/net48/AgencyServer.exe --port 8099 --token TEST-TOKEN --key TEST-KEY --data "$(mktemp -d)" > agency.log 2>&1 &
agency=$!
trap 'kill $agency 2>/dev/null' EXIT
for i in $(seq 1 20); do grep -q . agency.log && break; sleep 0.5; done
export WINHTTP_BASE_URL=http://127.0.0.1:8099
xvfb-run -a -s "-screen 0 1280x1024x24" mono "$HOME/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  bin/Debug/net48/garmeTro.Tests.dll -parallel none -noshadow | tee test.log || true
# The closing line: N passed, N failed.
awk '/Total: / { gsub(",", ""); for (i = 1; i <= NF; i++) { if ($i == "Total:") t = $(i+1); if ($i == "Failed:") f = $(i+1); if ($i == "Errors:") e = $(i+1) } }
     END { printf "%d passed, %d failed\n", t - f - e, f + e; exit (f + e > 0 || t == 0) }' test.log
