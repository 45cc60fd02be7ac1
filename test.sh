#!/usr/bin/env bash
# Builds Dorrevel and its tests on this machine (installing and starting what is missing, see setup.sh)
# and runs the tests under Mono, in Xvfb when there is no display.
set -e
cd "$(dirname "$0")"
./setup.sh
dotnet build tests/Dorrevel.Tests/Dorrevel.Tests.vbproj -nologo -v q
export PATH="$PWD/stubs:$PATH"
export XDG_OPEN_LOG="${XDG_OPEN_LOG:-$(mktemp -d)/xdg-open.log}"
# The tests empty the trash and the recent folder: keep them away from this user's own.
export XDG_DATA_HOME="$(mktemp -d)"
if [ -z "$DISPLAY" ]; then
  Xvfb :97 -screen 0 1280x1024x24 >/dev/null 2>&1 &
  XVFB=$!
  trap 'kill $XVFB' EXIT
  export DISPLAY=:97
  sleep 1
fi
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
set +e
timeout 1800 mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  tests/Dorrevel.Tests/bin/Debug/net48/Dorrevel.Tests.dll -parallel none -noshadow | tee test-output.log
status=${PIPESTATUS[0]}
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' test-output.log |
  { read -r total errors failed skipped; echo "Tests: $((total - errors - failed - skipped)) passed, $((errors + failed)) failed, $skipped skipped"; }
rm -f test-output.log
exit $status
