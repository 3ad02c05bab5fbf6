#!/bin/bash
# Builds the program and its tests, then runs the tests under Mono on a virtual display.
set -e
cd "$(dirname "$0")/.."
dotnet build tests/WindowsApplication.Tests.vbproj -nologo -v q
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
# A home of its own keeps the program's saved settings (Mono's registry) out of the user's.
export HOME="$(mktemp -d)"
export MONO_IOMAP=all LANG=de_DE.UTF-8 PATH="$PWD/stubs:$PATH"
set +e
xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" tests/bin/Debug/net48/WindowsApplication.Tests.dll \
    -parallel none -noshadow "$@" | tee /tmp/xunit-$$.log
rc=${PIPESTATUS[0]}
grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' /tmp/xunit-$$.log | tail -1 |
    awk -F'[:,] *' '{ printf "xunit: %d passed, %d failed\n", $2 - $4 - $6 - $8, $4 + $6 }'
rm -f /tmp/xunit-$$.log
exit $rc
