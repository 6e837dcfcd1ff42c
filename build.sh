#!/bin/bash
# Builds the stand-in (stubs/) and every part in FZ.sln into bin/; "./build.sh test" then runs the tests.
# FZBIN (a folder ending in /) builds into another folder.
set -e -o pipefail
cd "$(dirname "$0")"
BIN="${FZBIN:-$PWD/bin/}"
mkdir -p "$BIN"
if [ -f stubs/build.sh ]; then bash stubs/build.sh "$BIN"; fi
dotnet build FZ.sln -nologo -v:q -p:FzBin="$BIN" ${FZOBJ:+-p:FzObj="$FZOBJ"}
if [ "$1" = "test" ]; then
  cd "$BIN"
  export MONO_IOMAP=all
  # The stand-in calls into Mono from native code (the core's events); with preemptive suspend no
  # thread-state transition of Mono's hybrid mode can trip over it.
  export MONO_THREADS_SUSPEND=preemptive
  set +e
  timeout -k 10 ${FZTEST_TIMEOUT:-1800} xvfb-run -a mono xunit.console.exe FZ_Tests.dll -parallel none -noshadow "${@:2}" 2>&1 | tee test.log
  rc=$?
  set -e
  line=$(grep -E 'Total: [0-9]+' test.log | tail -1)
  total=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<<"$line"); errors=$(sed -E 's/.*Errors: ([0-9]+).*/\1/' <<<"$line")
  failed=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<<"$line"); skipped=$(sed -E 's/.*Skipped: ([0-9]+).*/\1/' <<<"$line")
  if [ -z "$line" ]; then echo "0 passed, 1 failed"; exit 1; fi
  echo "$((total - failed - errors - skipped)) passed, $((failed + errors)) failed, $skipped skipped"
  exit $rc
fi
