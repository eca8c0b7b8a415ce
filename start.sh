#!/usr/bin/env bash
# Builds and starts the program under Mono, on a display of Xvfb's when none is set.
set -eu
cd "$(dirname "$0")"
dotnet build src/SerialPortInterface.vbproj -nologo -v quiet
# Lets SerialPort open the pseudo-terminal of the sensor stand-in (stubs/sensors.sh); a real
# serial port is left alone.
gcc -shared -fPIC -O2 -o stubs/ptyserial/libptyserial.so stubs/ptyserial/ptyserial.c -ldl
export MONO_IOMAP=all
# The forms' font, Microsoft Sans Serif, resolves to the metric-compatible Liberation Sans, so
# that Mono lays the windows out at their designed size (fonts.conf).
export FONTCONFIG_FILE="$PWD/fonts.conf"
# Mono's registry lacks HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Run, which
# every Windows host has and Window > Self Run writes to: make it as Windows has it.
mkdir -p /etc/mono/registry/LocalMachine/software/microsoft/windows/currentversion/run
run=(env LD_PRELOAD="$PWD/stubs/ptyserial/libptyserial.so" mono src/bin/Debug/net48/SerialPortInterface.exe)
if [ -z "${DISPLAY:-}" ]; then run=(xvfb-run -a -s "-screen 0 1600x1200x24" "${run[@]}"); fi
exec "${run[@]}"
