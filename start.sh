#!/usr/bin/env bash
# Builds and starts HyperTextEditor under Mono on the current DISPLAY.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src -nologo -v q
export MONO_IOMAP=all PATH="$PWD/stubs:$PATH"
exec mono src/bin/Debug/net48/HyperTextEditor.exe "$@"
