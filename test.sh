#!/usr/bin/env bash
# Builds everything, starts the SQL Server stand-in on a loopback port with a fresh data folder (schema and
# example data laid), runs the tests under Xvfb with Mono, then stops the stand-in.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build tests/IsZekasi.Tests/IsZekasi.Tests.vbproj -nologo -v q
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q
data=$(mktemp -d)
mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe --port 14330 --data "$data" \
    --script src/Schema.sql --script src/OrnekVeri.sql > "$data/server.log" 2>&1 &
server=$!
trap 'kill $server 2>/dev/null; rm -rf "$data"' EXIT
for _ in $(seq 50); do grep -q listening "$data/server.log" && break; sleep 0.2; done
grep -q listening "$data/server.log" || { cat "$data/server.log"; exit 1; }
packages=$(dotnet nuget locals global-packages -l | sed "s/^global-packages: //")
runner="$packages/xunit.runner.console/2.9.3/tools/net48"
status=0
(cd tests/IsZekasi.Tests/bin/Debug/net48 && xvfb-run -a mono "$runner/xunit.console.exe" IsZekasi.Tests.dll \
    -parallel none -noshadow -xml "$data/results.xml" "$@") || status=$?
python3 - "$data/results.xml" <<'PY' || true
import sys, xml.etree.ElementTree as ET
a = ET.parse(sys.argv[1]).getroot().find('assembly')
print("%s passed, %s failed, %s skipped" % (a.get('passed'), a.get('failed'), a.get('skipped')))
PY
exit $status
