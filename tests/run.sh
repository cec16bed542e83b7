#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, starts what the tests need (stubs/start.sh,
# Xvfb) and runs all tests under Mono. Ends with a line "N passed, N failed".
set -u
root=$(cd "$(dirname "$0")/.." && pwd)
cd "$root"
dotnet build tests/RALBETO.Tests/RALBETO.Tests.vbproj -nologo -v q || { echo "0 passed, 1 failed"; exit 1; }
# Each run starts the web centre from its sample state (stubs/WebCenter/sample.json), so that the
# tests find what they answer unanswered.
if [ -f /tmp/webcenter.pid ]; then kill "$(cat /tmp/webcenter.pid)" 2>/dev/null && sleep 1; fi
rm -rf /var/lib/webcenter
if [ -f stubs/start.sh ]; then
    bash stubs/start.sh || { echo "0 passed, 1 failed"; exit 1; }
fi
if [ -z "${DISPLAY:-}" ]; then
    export DISPLAY=:97
    pgrep -f "Xvfb $DISPLAY" >/dev/null || { Xvfb $DISPLAY -screen 0 1280x1024x24 >/dev/null 2>&1 & sleep 2; }
fi
source stubs/WinPaths/env.sh || { echo "0 passed, 1 failed"; exit 1; }
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
out=$(mktemp)
mono "$runner" tests/RALBETO.Tests/bin/Debug/RALBETO.Tests.dll -noshadow -parallel none "$@" 2>&1 | tee "$out"
line=$(grep -E "Total: [0-9]+" "$out" | tail -1)
total=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<<"$line")
failed=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<<"$line")
errors=$(sed -E 's/.*Errors: ([0-9]+).*/\1/' <<<"$line")
skipped=$(sed -E 's/.*Skipped: ([0-9]+).*/\1/' <<<"$line")
if [ -z "$line" ]; then total=0; failed=1; errors=0; skipped=0; fi
failed=$((failed + errors))
echo "$((total - failed - skipped)) passed, $failed failed"
[ "$failed" -eq 0 ]
