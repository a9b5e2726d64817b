#!/usr/bin/env bash
# Builds the whole solution, starts the two stand-ins that the tests talk to, runs every test under
# Xvfb and stops the stand-ins again. Run it from anywhere: bash tests/run.sh
set -u
cd "$(dirname "$0")/.."
dotnet build BradaTor.slnx || exit 1
work=$(mktemp -d)
dotnet stubs/MirolixService/bin/Debug/net10.0/MirolixService.dll 18731 tester test-pass > "$work/mirolix.log" 2>&1 &
mirolix=$!
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll 18733 "$work/readings.db" > "$work/sqlserver.log" 2>&1 &
sqlserver=$!
trap 'kill $mirolix $sqlserver 2>/dev/null; rm -rf "$work"' EXIT
for port in 18731 18733; do
  for _ in $(seq 50); do (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null && break; sleep 0.2; done
done
# The settings that the Save test writes go to the scratch folder, not to the user's own.
XDG_DATA_HOME="$work" xvfb-run -a -s "-screen 0 1024x768x24" dotnet test tests/BradaTor.Tests --no-build "$@"
