#!/usr/bin/env bash
# Stand-in launcher, not part of ModConfig: builds what is missing or stale of the device stand-in
# (DeviceStandIn) and the pty shim (ptyshim.so), puts the outside-program stand-ins beside
# ModConfig.exe, starts the device stand-in behind a pseudo-terminal with socat, runs the given
# command with LD_PRELOAD set so that Mono can open that pty as a serial port, and stops socat.
# Usage: stubs/device.sh [--port PATH] [--hw HWVER] [--info HEX|tester|none] [--serial SN] COMMAND [ARGS...]
# (--port defaults to /dev/ttyUSB-COM1; identity options left out keep the stand-in's own.)
set -eu
here=$(cd "$(dirname "$0")" && pwd)
port=/dev/ttyUSB-COM1; identity=()
while [ $# -gt 0 ]; do
  case "$1" in
    --port) port=$2; shift 2;;
    --hw) identity[0]=$2; shift 2;;
    --info) identity[1]=$2; shift 2;;
    --serial) identity[2]=$2; shift 2;;
    *) break;;
  esac
done
out="$here/bin"
mkdir -p "$out"
[ "$out/ptyshim.so" -nt "$here/ptyshim.c" ] || gcc -shared -fPIC -o "$out/ptyshim.so" "$here/ptyshim.c" -ldl
[ "$out/DeviceStandIn.exe" -nt "$here/DeviceStandIn/DeviceStandIn.vb" ] || dotnet build -nologo -v q -o "$out" "$here/DeviceStandIn/DeviceStandIn.vbproj" >&2
app="$here/../src/bin/Debug/net48"
mkdir -p "$app"
cp -p "$here"/outside/* "$app/"
rm -f "$port"
socat pty,link="$port",raw,echo=0 EXEC:"mono $out/DeviceStandIn.exe ${identity[0]:--} ${identity[1]:--} ${identity[2]:--}" &
socat_pid=$!
trap 'kill $socat_pid 2>/dev/null || true' EXIT
for _ in $(seq 50); do [ -e "$port" ] && break; sleep 0.1; done
export LD_PRELOAD="$out/ptyshim.so${LD_PRELOAD:+:$LD_PRELOAD}"
"$@"
