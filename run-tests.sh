#!/usr/bin/env bash
# Builds every part and runs the tests under Mono on a virtual display.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build 002_ViceCityTool/tests/ViceCityTool.Tests.vbproj
cd 002_ViceCityTool/tests/bin/Debug/net48
# -noshadow keeps the program's folder (and its dlls/) where the test assembly lies.
XDG_DATA_HOME="$(mktemp -d)" MONO_IOMAP=all LD_LIBRARY_PATH="$PWD/dlls" xvfb-run -a \
  mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" \
  ViceCityTool.Tests.dll -noshadow
