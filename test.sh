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
# Without a display, xvfb-run starts Xvfb on a free display and waits until it is ready.
xvfb=()
[ -n "$DISPLAY" ] || xvfb=(xvfb-run -a -s "-screen 0 1280x1024x24")
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
set +e
timeout 1800 "${xvfb[@]}" mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  tests/Dorrevel.Tests/bin/Debug/net48/Dorrevel.Tests.dll -parallel none -noshadow | tee test-output.log
status=${PIPESTATUS[0]}
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' test-output.log |
  { read -r total errors failed skipped; echo "Tests: $((total - errors - failed - skipped)) passed, $((errors + failed)) failed, $skipped skipped"; }
rm -f test-output.log
exit $status
