# Sourced by start.sh and test.sh with the program's folder as $1: copies the Windows registry data
# the program reads (Mono's layout) to a temporary MONO_REGISTRY_PATH, makes the serial link (a
# pseudo-terminal pair: COM3 in that folder, the other end for the ECU stand-in) and starts the
# ECU stand-in on it. They, and the processes the caller put in pids, stop when the sourcing
# shell exits.
here=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
linkdir=$(mktemp -d)
cp -r "$here/registry" "$linkdir/registry"
export MONO_REGISTRY_PATH="$linkdir/registry"
socat pty,raw,echo=0,link="$1/COM3" pty,raw,echo=0,link="$linkdir/ecu" &
socat_pid=$!
for _ in $(seq 50); do [ -e "$linkdir/ecu" ] && [ -e "$1/COM3" ] && break; sleep 0.1; done
mono "$here/ecu/bin/Debug/net48/Ecu.exe" "$linkdir/ecu" &
ecu_pid=$!
pids+=($socat_pid $ecu_pid)
trap 'kill "${pids[@]}" 2>/dev/null; rm -rf "$linkdir"' EXIT
