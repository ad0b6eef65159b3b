#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono (under Xvfb when there is no
# display), with stubs/ first on PATH.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/TaeKwonDoX10.Tests -v q -nologo -clp:ErrorsOnly
export PATH="$PWD/stubs:$PATH" MONO_IOMAP=all
run=(mono tests/TaeKwonDoX10.Tests/bin/Debug/net48/TaeKwonDoX10.Tests.exe "$@")
if [ -n "${DISPLAY:-}" ]; then "${run[@]}"; else xvfb-run -a "${run[@]}"; fi
