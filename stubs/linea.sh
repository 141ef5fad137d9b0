# Stand-in's serial line, sourced by start.sh and tests/run.sh: builds the sensor stand-in and the
# ioctl library (PRELOAD, to preload into the client), and gives linea PORT LIVE-FILE, which puts
# the stand-in on a pseudo-terminal linked at PORT with socat.
stubs=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
PRELOAD=$stubs/ptyioctl.so
gcc -shared -fPIC -o "$PRELOAD" "$stubs/ptyioctl.c" -ldl
dotnet build "$stubs/Sensore" -c Release -nologo -v q
linea() {
  socat PTY,link="$1",raw,echo=0,ignoreeof EXEC:"mono $stubs/Sensore/bin/Release/net48/Sensore.exe $2" &
  while [ ! -e "$1" ]; do sleep 0.1; done
}
