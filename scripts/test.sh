#!/usr/bin/env bash
# Builds the solution and runs the tests under Mono (start the services first: scripts/services.sh start).
# Prints the runner's output and ends with "N passed, N failed"; exits non-zero when a test fails or none ran.
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build WebContent.sln -nologo -v q 2>&1 | grep -E 'error|Build succeeded|Warn.*BC3' | sort -u
[ "${PIPESTATUS[0]}" -eq 0 ] || { echo "build failed"; echo "0 passed, 1 failed"; exit 1; }
pkgs=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
# The runner runs the tests in its own application domain (-noappdomain) with the tests' settings as its
# config: under Mono, a test domain's settings are lost once the first SOAP client is made.
mkdir -p run/xunit
cp "$pkgs"/xunit.runner.console/2.9.3/tools/net472/*.{exe,dll} run/xunit/
cp tests/WebContent.Tests/bin/Debug/net48/WebContent.Tests.dll.config run/xunit/xunit.console.exe.config
runner=run/xunit/xunit.console.exe
export MONO_IOMAP=all USERPROFILE="${USERPROFILE:-$PWD/run/userprofile}"
mkdir -p "$USERPROFILE" run
xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" tests/WebContent.Tests/bin/Debug/net48/WebContent.Tests.dll -parallel none -noshadow -noappdomain -xml run/tests.xml 2>&1 | tee run/tests.log
total=$(grep -o 'Total="[0-9]*"' run/tests.xml | head -1 | grep -o '[0-9]*')
failed=$(grep -o 'failed="[0-9]*"' run/tests.xml | head -1 | grep -o '[0-9]*')
errors=$(grep -o 'errors="[0-9]*"' run/tests.xml | head -1 | grep -o '[0-9]*')
passed=$(grep -o 'passed="[0-9]*"' run/tests.xml | head -1 | grep -o '[0-9]*')
failed=$(( ${failed:-0} + ${errors:-0} ))
echo "${passed:-0} passed, ${failed} failed"
[ "${passed:-0}" -gt 0 ] && [ "$failed" -eq 0 ]
