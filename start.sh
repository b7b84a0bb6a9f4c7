#!/usr/bin/env bash
# Builds the program and starts it from its folder with the stand-ins of stubs/ in place.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build 002_ViceCityTool/src/ViceCityTool.vbproj
cd 002_ViceCityTool/src/bin/Debug/net48
MONO_IOMAP=all LD_LIBRARY_PATH="$PWD/dlls" mono "ViceCity Tool.exe"
