#!/usr/bin/env bash
# Builds both parts and runs all their tests under Xvfb: `bash test.sh` (needs mono-complete and xvfb).
# The tests run in a registry and a home folder of this run's own (MONO_REGISTRY_PATH for HKLM, HOME
# for HKCU and the settings), so that nothing an earlier run or a start of the program left counts.
# Each test class runs in its own test host. Mono's test host now and then crashes while it
# unloads (not in the program's code): a run that crashed with no failed test is run again,
# up to three times.
set -uo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build RallaTix.sln || exit 1
run_home=$(mktemp -d)
trap 'rm -rf "$run_home"' EXIT
export DOTNET_CLI_HOME="$HOME" NUGET_PACKAGES="${NUGET_PACKAGES:-$HOME/.nuget/packages}"
export HOME="$run_home" MONO_REGISTRY_PATH="$run_home/registry"
passed=0; failed=0; status=0
run() {
  for attempt in 1 2 3; do
    xvfb-run -a dotnet test --no-build "$@" 2>&1 | tee "$run_home/test.log"
    rc=${PIPESTATUS[0]}
    grep -qE 'Test Run Aborted|Test host process crashed' "$run_home/test.log" || break
    grep -qE '^\s+Failed [A-Za-z]' "$run_home/test.log" && break
    echo "test host crashed; running these tests again"
  done
  [ "$rc" -eq 0 ] || status=1
  passed=$((passed + $(grep -oE 'Passed: +[0-9]+' "$run_home/test.log" | awk '{s+=$2} END {print s+0}')))
  failed=$((failed + $(grep -oE 'Failed: +[0-9]+' "$run_home/test.log" | awk '{s+=$2} END {print s+0}')))
}
run 001_LegacyHomeUpdaterRemover/tests/LegacyHomeUpdaterRemover.Tests
for class in $(grep -ho '^Public Class [A-Za-z]*Tests' 002_RallaTix/tests/RallaTix.Tests/*.vb | awk '{print $3}'); do
  run 002_RallaTix/tests/RallaTix.Tests --filter "FullyQualifiedName~RallaTix.Tests.$class."
done
echo "tests: $passed passed, $failed failed"
[ "$status" -eq 0 ] && [ "$passed" -gt 0 ]
