#!/usr/bin/env bash
# Builds the program, makes the serial link to the ECU stand-in (stubs/link.sh) and starts the
# program under Mono, on $DISPLAY or under Xvfb when there is none.
set -euo pipefail
cd "$(dirname "$0")"
need=()
command -v mono >/dev/null || need+=(mono-complete)
command -v xvfb-run >/dev/null || need+=(xvfb xauth)
command -v socat >/dev/null || need+=(socat)
command -v cupsd >/dev/null || need+=(cups printer-driver-cups-pdf)
command -v xdg-open >/dev/null || need+=(xdg-utils)
if [ ${#need[@]} -gt 0 ]; then
  apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null
fi
source stubs/printer.sh
out=001_M3EXP/src/bin/Debug/net48
dotnet build 001_M3EXP/src/M3EXP.vbproj -nologo -v q
dotnet build stubs/ecu/Ecu.vbproj -nologo -v q
source stubs/link.sh "$out"
cd "$out"
export MONO_IOMAP=all LANG=it_IT.UTF-8
if [ -n "${DISPLAY:-}" ]; then mono M3EXP.exe; else xvfb-run -a -s "-screen 0 1280x1024x24" mono M3EXP.exe; fi
