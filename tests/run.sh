#!/usr/bin/env bash
# Builds the program, the stand-ins and the tests, then runs every test under Mono inside Xvfb.
# Needs the database of db/start.sh.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/clsInfo.Tests.vbproj -c Release -nologo -v q
dotnet build examples/HostExample/HostExample.vbproj -c Release -nologo -v q
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
runner="$packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
set +e
MONO_IOMAP=all xvfb-run -a -s "-screen 0 1920x1080x24" mono "$runner" tests/bin/Release/net48/clsInfo.Tests.dll -noshadow -parallel none "$@" | tee /tmp/clsinfo-tests.log
rc=${PIPESTATUS[0]}
set -e
summary=$(grep -E "Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+" /tmp/clsinfo-tests.log | tail -1)
if [ -n "$summary" ]; then
  total=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<<"$summary"); failed=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<<"$summary")
  errors=$(sed -E 's/.*Errors: ([0-9]+).*/\1/' <<<"$summary"); skipped=$(sed -E 's/.*Skipped: ([0-9]+).*/\1/' <<<"$summary")
  echo "$((total - failed - skipped)) passed, $((failed + errors)) failed, $skipped skipped"
fi
exit $rc
