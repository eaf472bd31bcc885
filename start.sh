#!/usr/bin/env bash
# Builds and starts GalreTor with the pocket stand-in on a serial line:
#   - socat links two pseudo-terminals: /dev/ttyUSB7 (listed by the program) and /tmp/pocket-line;
#   - stubs/pocket answers on /tmp/pocket-line; its console goes to /tmp/pocket.log;
#   - stubs/modemlines is preloaded into both, since a pty has no modem-control lines.
# With no DISPLAY it starts a virtual one (Xvfb :99). Without socat the program starts alone.
set -u
cd "$(dirname "$0")"
here=$(pwd)
line=${POCKET_PORT:-/dev/ttyUSB7}
dotnet build src/GalreTor.vbproj -nologo -v q -clp:ErrorsOnly || exit 1
dotnet build stubs/pocket/Pocket.vbproj -nologo -v q -clp:ErrorsOnly || exit 1
gcc -shared -fPIC -O2 -o stubs/modemlines/libmodemlines.so stubs/modemlines/modemlines.c -ldl || exit 1
export LD_PRELOAD="$here/stubs/modemlines/libmodemlines.so"
export LANG=it_IT.ISO-8859-1 LC_ALL=it_IT.ISO-8859-1 MONO_IOMAP=all
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :99 -screen 0 1600x1000x24 >/dev/null 2>&1 &
  export DISPLAY=:99
  sleep 1
fi
if command -v socat >/dev/null; then
  socat pty,link="$line",raw,echo=0 pty,link=/tmp/pocket-line,raw,echo=0 &
  socat_pid=$!
  sleep 1
  mono stubs/pocket/bin/Debug/net48/Pocket.exe /tmp/pocket-line > /tmp/pocket.log 2>&1 &
  pocket_pid=$!
  trap 'kill $pocket_pid $socat_pid 2>/dev/null' EXIT
fi
cd src/bin/Debug/net48 && mono GalreTor.exe
