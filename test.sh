#!/usr/bin/env bash
# Builds the FIT.DLL stand-in and every project, then runs all tests, under Xvfb where no display is set.
set -euo pipefail
cd "$(dirname "$0")"
gcc -shared -fPIC -o stubs/FIT/FIT.DLL stubs/FIT/fit.c
export LD_LIBRARY_PATH="$PWD/stubs/FIT${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}"
if [ -n "${DISPLAY:-}" ]; then
    dotnet test FitCalc.sln
else
    # -noreset: Xvfb otherwise resets when its last client leaves, and a test host that connects then fails.
    xvfb-run -a -s "-screen 0 1024x768x24 -noreset" dotnet test FitCalc.sln
fi
