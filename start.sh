#!/usr/bin/env bash
# Builds the program (the databases are made beside it on the first build) and starts it there.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/Mivatra.vbproj -nologo -v q
cd src/bin/Debug/net48
PATH="$PWD/../../../../stubs/opener:$PATH" MONO_IOMAP=all exec mono Mivatra.exe
