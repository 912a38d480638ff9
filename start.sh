#!/usr/bin/env bash
# Builds LorbeVia and starts it under Mono from its build output folder, beside the Firebase
# stand-in (stubs/) on 127.0.0.1:8765. The run's data (the stand-in's database, ProgramData)
# lives in ./run, or in $LORBEVIA_RUN.
set -e
cd "$(dirname "$0")"
run="${LORBEVIA_RUN:-$PWD/run}"
mkdir -p "$run/ProgramData"
dotnet build src/LorbeVia.vbproj -nologo -v q
dotnet build stubs/FirebaseStandIn.vbproj -nologo -v q
[ -f "$run/firebase.json" ] || sed "s|{repo}|$PWD|g" stubs/sample-data.json > "$run/firebase.json"
mono stubs/bin/Debug/net48/FirebaseStandIn.exe 8765 "$run/firebase.json" &
standIn=$!
trap 'kill $standIn' EXIT
export http_proxy=http://127.0.0.1:8765 no_proxy=127.0.0.1 ProgramData="$run/ProgramData"
cd src/bin/Debug/net48
mono LorbeVia.exe
