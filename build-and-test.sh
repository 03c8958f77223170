#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono in a virtual display, on a
# registry of the run's own seeded from stubs/.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/UltimateWindowsTweaker4.Tests/UltimateWindowsTweaker4.Tests.vbproj -c Release -nologo -v q
exe="$PWD/tests/UltimateWindowsTweaker4.Tests/bin/Release/net48/UltimateWindowsTweaker4.Tests.exe"
export RUN_DIR="${RUN_DIR:-$PWD/run/tests}"
# The tests open many windows in one process; with Mono's default young generation, a collection
# during that now and then ends the run with a SIGSEGV inside the runtime. A larger one avoids it.
export MONO_GC_PARAMS="${MONO_GC_PARAMS:-nursery-size=256m}"
source stubs/environment.sh
# Mono's stand-in for user32 notes each call on the console; those notes are left out. The run
# passes when the runner's closing line counts no failure (Mono may still report errors from the
# windows' balloon timers while it shuts down, after that line).
xvfb-run -a -s "-screen 0 1280x900x24" timeout 1200 stdbuf -oL -eL mono "$exe" "$@" 2>&1 | grep -v "^supportw.c" | tee "$RUN_DIR/tests.log" || true
grep -q "^[0-9]* passed, 0 failed$" "$RUN_DIR/tests.log"
