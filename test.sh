#!/bin/bash
# Builds the program and its tests and runs the tests under Mono and Xvfb (with openbox, so that
# windows can be minimised), among the same stand-ins as start.sh.
set -eo pipefail
cd "$(dirname "$0")"
dotnet build tests/SignAPK.Tests.vbproj -v q -nologo
source stubs/env.sh
rm -rf "${TMPDIR:-/tmp}/signapk-tests"
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
xvfb-run -a bash -c 'openbox & mono "$@"' - "$runner" tests/bin/Debug/net48/SignAPK.Tests.dll "$@" | tee /tmp/signapk-tests.log
awk '/Total:/ { gsub(",", ""); print "tests: " $3 - $7 - $9 " passed, " $7 + $5 " failed" }' /tmp/signapk-tests.log
