#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, and runs the tests under mono inside xvfb-run.
set -eo pipefail
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
dotnet build tests/AISTargetsCreator.Tests.vbproj -nologo -v q
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
out=$(mktemp)
set +e
# A fresh home for each run: Mono keeps its registry and its file dialog's last folder there.
home=$(mktemp -d)
HOME="$home" timeout 1800 xvfb-run -a mono "$runner" tests/bin/Debug/net48/AISTargetsCreator.Tests.dll -noshadow -noappdomain -parallel none "$@" | tee "$out"
rc=${PIPESTATUS[0]}
set -e
summary=$(grep -oE 'Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+' "$out" | tail -1)
rm -rf "$out" "$home"
[ -n "$summary" ] || { echo "0 passed, 1 failed"; exit 1; }
read -r total errors failed skipped < <(echo "$summary" | grep -oE '[0-9]+' | tr '\n' ' '; echo)
echo "Tests: $((total - failed - skipped)) passed, $((failed + errors)) failed, $skipped skipped"
exit $rc
