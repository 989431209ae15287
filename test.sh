#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono (DISPLAY must name an X server).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/Mivatra.Tests.vbproj -nologo -v q
export MONO_IOMAP=all PATH="$PWD/stubs/opener:$PATH"
log=$(mktemp)
set +e
mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe \
  tests/bin/Debug/net48/Mivatra.Tests.dll -parallel none | tee "$log"
rc=${PIPESTATUS[0]}
set -e
sed -nE 's/.*Total: ([0-9]+), Errors: ([0-9]+), Failed: ([0-9]+), Skipped: ([0-9]+).*/echo "$((\1-\2-\3-\4)) passed, $((\2+\3)) failed, \4 skipped"/p' "$log" | sh
exit $rc
