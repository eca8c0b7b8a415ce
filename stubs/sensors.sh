#!/usr/bin/env bash
# Starts the sensor stand-in on a pseudo-terminal pair made by socat, until stopped.
#   bash stubs/sensors.sh SENSORFILE [PORT]
# PORT (default /tmp/ttyTANKS) is the program's end of the line, for Setting > COM Setting.
set -eu
cd "$(dirname "$0")/.."
file=$(readlink -f "$1")
port=${2:-/tmp/ttyTANKS}
dotnet build stubs/SensorStub/SensorStub.vbproj -nologo -v quiet >/dev/null
socat pty,raw,echo=0,link="$port" pty,raw,echo=0,link="$port.device" &
trap 'kill $!' EXIT
while [ ! -e "$port.device" ]; do sleep 0.1; done
echo "sensors from $file answer on $port"
mono stubs/SensorStub/bin/Debug/net48/SensorStub.exe "$port.device" "$file"
