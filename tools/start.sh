#!/usr/bin/env bash
# Starts PrinoRa: builds it if needed, starts the stand-in hosts, and runs it under Mono
# (under Xvfb when no DISPLAY is set).
set -e
cd "$(dirname "$0")/.."
bash tools/setup.sh
bash tools/hosts.sh "${PRINORA_DB:-data/prinora.db}"
export MONO_IOMAP=all
# The stores are Australian: money and dates in the Australian English format, unless a
# language is set.
case "${LANG:-C}" in C|C.*|POSIX) export LANG=en_AU.UTF-8 ;; esac
if [ -z "$DISPLAY" ]; then
  exec xvfb-run -a -s "-screen 0 1280x1024x24 -noreset" mono src/bin/Debug/net48/PrinoRa.exe
fi
exec mono src/bin/Debug/net48/PrinoRa.exe
