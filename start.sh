#!/usr/bin/env bash
# Builds and starts GalreTor. With no DISPLAY it starts a virtual one (Xvfb :99).
set -u
cd "$(dirname "$0")"
dotnet build src/GalreTor.vbproj -nologo -v q || exit 1
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :99 -screen 0 1600x1000x24 >/dev/null 2>&1 &
  export DISPLAY=:99
  sleep 1
fi
export LANG=it_IT.ISO-8859-1 LC_ALL=it_IT.ISO-8859-1 MONO_IOMAP=all
cd src/bin/Debug/net48 && exec mono GalreTor.exe
