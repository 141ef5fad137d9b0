#!/usr/bin/env bash
# Builds the program, the stand-in and the tests; puts the sensor stand-in and three test lines on
# pseudo-terminals (a silent one, one that echoes each line back after a second, and one that
# echoes only R00, so it connects and then lets every other request time out); runs the
# tests under Xvfb with NUnit's console runner.
set -euo pipefail
cd "$(dirname "$0")/.."
source stubs/linea.sh
dotnet build tests -c Release -nologo -v q
export LASER_PORT=/dev/ttyUSB9 LASER_MUTO=/dev/ttyUSB8 LASER_ECO=/dev/ttyUSB7 LASER_SOLO_R00=/dev/ttyUSB6 LASER_LIVE=$PWD/tests/bin/live.txt
trap 'kill $(jobs -p) 2>/dev/null' EXIT
linea "$LASER_PORT" "$LASER_LIVE"
socat PTY,link=$LASER_MUTO,raw,echo=0,ignoreeof EXEC:"sleep 100000" &
socat PTY,link=$LASER_ECO,raw,echo=0,ignoreeof EXEC:"sh tests/eco.sh" &
socat PTY,link=$LASER_SOLO_R00,raw,echo=0,ignoreeof EXEC:"sh tests/eco.sh R00" &
runner=${NUGET_PACKAGES:-$HOME/.nuget/packages}/nunit.consolerunner/3.22.0/tools/nunit3-console.exe
rc=0
LANG=it_IT.UTF-8 LD_PRELOAD=$PRELOAD xvfb-run -a mono "$runner" tests/bin/Release/net48/AnticollisioneClient.Tests.dll \
  --inprocess --result=tests/bin/TestResult.xml || rc=$?
grep -o '<test-run [^>]*' tests/bin/TestResult.xml | sed -E 's/.* passed="([0-9]+)" failed="([0-9]+)".*/\1 passed, \2 failed/'
exit $rc
