#!/usr/bin/env bash
# Builds the program, the Jet stand-in and the tests, then runs the tests under mono in Xvfb,
# one at a time. Prints the result as "N passed, N failed".
set -u
cd "$(dirname "$0")/.."
dotnet build MyBudgets.slnx -v quiet -nologo || exit 1
console="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
MONO_IOMAP=all LANG=en_US.UTF-8 xvfb-run -a mono "$console" tests/bin/Debug/net48/MyBudgets.Tests.exe -parallel none -noshadow "$@" | tee /tmp/mybudgets-tests.log
status=${PIPESTATUS[0]}
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' /tmp/mybudgets-tests.log | tail -1 |
  { read -r total errors failed skipped && echo "$((total - errors - failed - skipped)) passed, $((failed + errors)) failed"; }
exit "$status"
