#!/usr/bin/env bash
# Builds Rubrica and its tests, starts the stand-in database when it is not running, and runs the tests
# under Mono on a virtual display. Ends with a line "N passed, N failed".
set -euo pipefail
cd "$(dirname "$0")/.."
bash stubs/SqlServer/start-db.sh
dotnet build tests/Rubrica.Tests -nologo -v q
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
cd tests/Rubrica.Tests/bin/Debug/net48
set +e
xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" Rubrica.Tests.dll \
  -parallel none "$@" | tee xunit.log
status=${PIPESTATUS[0]}
set -e
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' xunit.log |
  tail -n 1 | { read -r total errors failed skipped && echo "tests: $((total - failed - skipped)) passed, $((failed + errors)) failed, $skipped skipped"; }
exit "$status"
