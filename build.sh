#!/usr/bin/env bash
# Builds the program with its stand-ins and tests; "build.sh test" then starts the update server and
# customer-service stand-ins (stubs/servers.sh) and runs the tests under Mono and Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
gcc -shared -fPIC -O2 -Wall -o stubs/ahid/libAHid.so stubs/ahid/ahid.c -lX11 -lpthread
dotnet build tests/MTPROPLUS.Tests -c Release -nologo -v q
if [ "${1:-}" = test ]; then
  updates=$PWD/updates
  bash stubs/servers.sh "$updates"
  trap 'kill $(cat "$updates/servers.pid") 2>/dev/null || true' EXIT
  cd tests/MTPROPLUS.Tests/bin/Release/net48
  MONO_IOMAP=all xvfb-run -a timeout 1200 mono xunit.console.exe MTPROPLUS.Tests.dll -noshadow -verbose \
    | tee test.log
  sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\),.*/\1 \2 \3 \4/p' test.log |
    while read -r total errors failed skipped; do
      echo "$((total - errors - failed - skipped)) passed, $((errors + failed)) failed, $skipped skipped"
    done
fi
