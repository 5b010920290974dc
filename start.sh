#!/usr/bin/env bash
# Builds the program and starts it under the current DISPLAY, or under xvfb-run when there is none.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src -c Release -nologo -v q
cd src/bin/Release/net48
if [ -n "${DISPLAY:-}" ]; then
  exec env MONO_IOMAP=all mono MTPROPLUS.exe
else
  exec env MONO_IOMAP=all xvfb-run -a mono MTPROPLUS.exe
fi
