#!/usr/bin/env bash
# Builds the program and starts it from its folder with the stand-ins of stubs/ in place: the
# download host's stand-in runs while the program runs, reached as its HTTP proxy.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build 002_ViceCityTool/src/ViceCityTool.vbproj
python3 stubs/downloads/server.py 8642 >/dev/null 2>&1 &
server=$!
trap 'kill $server' EXIT
cd 002_ViceCityTool/src/bin/Debug/net48
# Started by the path that the wizard's restart uses, every start keeps one settings file. The
# stand-in serves until no program started by that path runs, the restarted one included.
MONO_IOMAP=all LD_LIBRARY_PATH="$PWD/dlls" http_proxy=http://127.0.0.1:8642 mono '.\ViceCity Tool.exe'
while pgrep -f '\.\\ViceCity Tool\.exe' >/dev/null; do sleep 1; done
