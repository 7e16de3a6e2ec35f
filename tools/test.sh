#!/usr/bin/env bash
# Builds PrinoRa and its tests, starts the stand-in hosts on a fresh database, runs the tests
# under Mono and Xvfb, and ends with the line "N passed, N failed".
# One run at a time. flock alone holds the lock, so that build servers left running don't keep it.
[ -n "$PRINORA_TEST_LOCKED" ] || PRINORA_TEST_LOCKED=1 exec flock -o /tmp/prinora-test.lock bash "$0" "$@"
cd "$(dirname "$0")/.."
bash tools/setup.sh || exit 1
dotnet build -v q -nologo tests/PrinoRa.Tests/PrinoRa.Tests.vbproj >/dev/null || exit 1
# A fresh database, with hosts of its own.
for pid in data/*-hosts.pid; do [ -f "$pid" ] && kill "$(cat "$pid")" 2>/dev/null; rm -f "$pid"; done
sleep 0.5
rm -f data/test.db data/test-results.xml
bash tools/hosts.sh data/test.db || exit 1
out=tests/PrinoRa.Tests/bin/Debug/net48
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
# -noreset: Mono's Windows Forms opens the display twice at start, and an Xvfb that resets when
# its first client leaves now and then drops the second ("Could not open display").
MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24 -noreset" \
  mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  $out/PrinoRa.Tests.dll -parallel none -noshadow -xml data/test-results.xml "$@"
kill "$(cat data/test-hosts.pid)" 2>/dev/null
passed=$(grep -o 'passed="[0-9]*"' data/test-results.xml | head -1 | tr -dc 0-9)
failed=$(grep -o 'failed="[0-9]*"' data/test-results.xml | head -1 | tr -dc 0-9)
echo "${passed:-0} passed, ${failed:-1} failed"
[ "${failed:-1}" = 0 ] && [ "${passed:-0}" -gt 0 ]
