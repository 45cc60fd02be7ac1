#!/usr/bin/env bash
# Starts Dorrevel under Mono (in Xvfb when there is no display), after preparing this machine with setup.sh.
set -e
cd "$(dirname "$0")"
./setup.sh
export PATH="$PWD/stubs:$PATH"
cd src/bin/Debug/net48
if [ -z "$DISPLAY" ]; then
  exec xvfb-run -a -s "-screen 0 1280x1024x24" mono Dorrevel.exe
fi
exec mono Dorrevel.exe
