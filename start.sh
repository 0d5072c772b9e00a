#!/usr/bin/env bash
# Starts the SQL Server stand-in on 127.0.0.1:14330 (data in ./data; the schema and the example data are
# laid when that folder is new), then IsZekasi with the screen named: FrmUser, Frm_MenuTanim, or none for
# the dashboard designer. The stand-in stops when the program closes.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build src/IsZekasi.vbproj -nologo -v q > /dev/null
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q > /dev/null
scripts=()
[ -d data ] || scripts=(--script src/Schema.sql --script src/OrnekVeri.sql)
mkdir -p data
mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe --port 14330 --data data "${scripts[@]}" > data/server.log 2>&1 &
server=$!
trap 'kill $server 2>/dev/null' EXIT
for _ in $(seq 50); do grep -q listening data/server.log && break; sleep 0.2; done
cd src/bin/Debug/net48
mono IsZekasi.exe "$@"
