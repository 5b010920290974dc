#!/usr/bin/env bash
# Builds the program and its stand-ins, writes a tester state and sensor file if there are none,
# starts the update server and customer-service stand-ins (stubs/servers.sh), and starts the
# program under the current DISPLAY, or under xvfb-run when there is none.
set -euo pipefail
cd "$(dirname "$0")"
bash build.sh
updates=$PWD/updates
bash stubs/servers.sh "$updates"
trap 'kill $(cat "$updates/servers.pid") 2>/dev/null || true' EXIT
cd src/bin/Release/net48
[ -e tester.bin ] || python3 ../../../../stubs/make_tester.py state tester.bin --serial 4242 \
  --date 12/15/26 --software-model 1201 --software-version 12 --grain-model 3301 --grain-version 5 \
  --grain WHEAT:120:-3:13.5 --grain BARLEY:7:2:11.0 --grain CORN:33:0:15.2 --first JOHN --last SMITH
[ -e tester.diag ] || echo "100 1 200 2 20 3 30 4 40 5 0 0 0 0 0 0 7 9 1 44 2 58 3 30 5" > tester.diag
if [ -n "${DISPLAY:-}" ]; then
  MONO_IOMAP=all mono MTPROPLUS.exe
else
  MONO_IOMAP=all xvfb-run -a mono MTPROPLUS.exe
fi
