#!/usr/bin/env bash
# Starts the program on the sensor stand-in: the stand-in on /dev/ttyUSB0, its live values in
# stubs/live.txt, then the client in the Italian culture its users run.
set -euo pipefail
cd "$(dirname "$0")"
source stubs/linea.sh
dotnet build src -c Release -nologo -v q
linea /dev/ttyUSB0 "$stubs/live.txt"
trap 'kill $(jobs -p) 2>/dev/null' EXIT
LANG=it_IT.UTF-8 LD_PRELOAD=$PRELOAD mono src/bin/Release/net48/AnticollisioneClient.exe
