#!/usr/bin/env bash
# Installs what is missing, builds everything and runs the tests under Mono and Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
need=()
command -v mono >/dev/null || need+=(mono-complete)
command -v Xvfb >/dev/null || need+=(xvfb)
command -v socat >/dev/null || need+=(socat)
command -v cupsd >/dev/null || need+=(cups printer-driver-cups-pdf)
if [ ${#need[@]} -gt 0 ]; then
  apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null
fi
source stubs/printer.sh
dotnet build tests/Tests.vbproj -nologo -v q
dotnet build stubs/ecu/Ecu.vbproj -nologo -v q
out=tests/bin/Debug/net48
# A display of the tests' own, ready before they start.
d=99; while [ -e /tmp/.X$d-lock ]; do d=$((d + 1)); done
Xvfb :$d -screen 0 1280x1024x24 -nolisten tcp >/dev/null 2>&1 &
pids=($!)
for _ in $(seq 100); do [ -e /tmp/.X11-unix/X$d ] && break; sleep 0.1; done
export DISPLAY=:$d
source stubs/link.sh "$out"
# The runner sits next to the tests and runs them in its own domain, so that the program's folder
# (that of the entry assembly) holds its data files and no domain unload finalizes the forms.
cp "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/* "$out/"
log=$(mktemp)
(cd "$out" && LANG=it_IT.UTF-8 MONO_IOMAP=all timeout 1800 mono xunit.console.exe Tests.dll -parallel none -noappdomain ${XUNIT_ARGS:-}) 2>&1 | tee "$log" || true
summary=$(grep -E "Total: [0-9]+" "$log" | tail -n 1 || true)
[ -n "$summary" ] || { echo "0 passed, 1 failed"; exit 1; }
total=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<<"$summary")
failed=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<<"$summary")
errors=$(sed -E 's/.*Errors: ([0-9]+).*/\1/' <<<"$summary")
skipped=$(sed -E 's/.*Skipped: ([0-9]+).*/\1/' <<<"$summary")
echo "$((total - failed - skipped)) passed, $((failed + errors)) failed"
# The runner's own exit code is left aside: Mono may fail finalizing the forms after the summary.
[ "$((failed + errors))" -eq 0 ] && [ "$total" -gt 0 ]
