#!/bin/bash
# README's test command: installs the Debian packages when they are missing, builds everything
# (the tests' project pulls in the program and the stand-ins) and runs all tests with the xunit
# console runner under Mono and Xvfb.
set -e
ROOT="$(cd "$(dirname "$0")/.." && pwd)"
cd "$ROOT"
./start.sh packages
dotnet build tests/SelriDex.Tests/SelriDex.Tests.vbproj -c Release --nologo -v q -clp:ErrorsOnly
cd tests/SelriDex.Tests/bin/Release/net48
export MONO_IOMAP=all MONO_CONFIG="$ROOT/stubs/mono-pty.config"
log=$(mktemp)
set +e
# No test AppDomain: unloading one once made libgdiplus free a font twice, and Mono's crash report
# then hung; the timeout ends any such hang.
timeout 900 xvfb-run -a -s "-screen 0 1280x1024x24" mono xunit.console.exe SelriDex.Tests.dll -noshadow -parallel none -appdomains denied 2>&1 | tee "$log"
status=${PIPESTATUS[0]}
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' "$log" |
    while read -r total errors failed skipped; do
        echo "$((total - failed - skipped)) passed, $((failed + errors)) failed, $skipped skipped"
    done
rm -f "$log"
exit "$status"
