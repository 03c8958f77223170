#!/usr/bin/env bash
# Builds the program and starts it under Mono, in a virtual display when none is set.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/UltimateWindowsTweaker4/UltimateWindowsTweaker4.vbproj -c Release -nologo -v q
exe="$PWD/src/UltimateWindowsTweaker4/bin/Release/net48/UltimateWindowsTweaker4.exe"
source stubs/environment.sh
if [ -z "${DISPLAY:-}" ]; then
  xvfb-run -a -s "-screen 0 1280x900x24" mono "$exe" "$@"
  exit
fi
mono "$exe" "$@"
