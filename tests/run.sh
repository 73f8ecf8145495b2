#!/usr/bin/env bash
# Builds the program and its tests, runs the tests under Xvfb, and ends with "N passed, N failed".
set -u
cd "$(dirname "$0")/.."
dotnet build tests/prjMedicalRecords.Tests.vbproj -nologo -v q || { echo "0 passed, 1 failed"; exit 1; }
runner=$(ls -d "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
cd tests/bin/Debug/net48
rm -f MedicalRecords.sdf
xvfb-run -a timeout 900 mono "$runner" prjMedicalRecords.Tests.dll -noshadow -parallel none | tee /tmp/xunit.$$.log
status=${PIPESTATUS[0]}
summary=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' /tmp/xunit.$$.log | tail -1)
rm -f /tmp/xunit.$$.log
read -r total errors failed skipped < <(echo "$summary" | tr -dc '0-9 ' | tr -s ' ')
if [ -z "${total:-}" ]; then echo "0 passed, 1 failed"; exit 1; fi
echo "$((total - errors - failed - skipped)) passed, $((errors + failed)) failed"
exit "$status"
