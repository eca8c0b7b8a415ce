#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, then runs every test under Mono, on an X
# display of Xvfb's when none is set.
set -eu
cd "$(dirname "$0")/.."
dotnet build tests/SerialPortInterface.Tests/SerialPortInterface.Tests.vbproj -nologo -v quiet
gcc -shared -fPIC -O2 -o stubs/ptyserial/libptyserial.so stubs/ptyserial/ptyserial.c -ldl
out=tests/SerialPortInterface.Tests/bin/Debug/net48
export MONO_IOMAP=all
# The forms' font, Microsoft Sans Serif, resolves to the metric-compatible Liberation Sans, so
# that Mono lays the windows out at their designed size (fonts.conf).
export FONTCONFIG_FILE="$PWD/fonts.conf"
run=(env LD_PRELOAD="$PWD/stubs/ptyserial/libptyserial.so" mono "$out/xunit.console.exe" "$out/SerialPortInterface.Tests.dll" -parallel none -noshadow)
if [ -z "${DISPLAY:-}" ]; then run=(xvfb-run -a -s "-screen 0 1600x1200x24" "${run[@]}"); fi
set +e
"${run[@]}" | tee /tmp/xunit-output.$$
status=${PIPESTATUS[0]}
# Mono 6.8 now and then dies of a SIGSEGV in native code (seen once in some thirty runs, no
# stack printed); a runner killed so, with no summary, runs the tests once more.
if [ "$status" -ge 128 ] && ! grep -q "Total: " /tmp/xunit-output.$$; then
  echo "the test runner died (exit $status); running the tests again"
  "${run[@]}" | tee /tmp/xunit-output.$$
  status=${PIPESTATUS[0]}
fi
set -e
# The plain closing line, from xunit's summary.
awk '/Total: [0-9]+, Errors/ { gsub(/,/, ""); t=$3; e=$5; f=$7; s=$9; print (t-e-f-s) " passed, " (e+f) " failed, " s " skipped" }' /tmp/xunit-output.$$
rm -f /tmp/xunit-output.$$
exit "$status"
