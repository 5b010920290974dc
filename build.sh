#!/usr/bin/env bash
# Builds the program with its stand-ins and tests; "build.sh test" then runs the tests under Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
gcc -shared -fPIC -O2 -Wall -o stubs/ahid/libAHid.so stubs/ahid/ahid.c -lX11 -lpthread
dotnet build tests/MTPROPLUS.Tests -c Release -nologo -v q
if [ "${1:-}" = test ]; then
  packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
  MONO_IOMAP=all xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/MTPROPLUS.Tests/bin/Release/net48/MTPROPLUS.Tests.dll -noshadow
fi
