#!/usr/bin/env bash
# Controller stand-in for tests and trials (see stubs/Controller/Controller.vb).
#   stubs/controller.sh start [FILE]  makes the linked pty pair /dev/ttyUSB90 <-> /dev/ttyUSB91
#                                     (socat), writes a Mono config that lets System.IO.Ports open
#                                     a pty, builds the stand-in if needed and starts it in the
#                                     background on /dev/ttyUSB91, preloaded from FILE (default
#                                     stubs/Controller/registers.txt). The program opens /dev/ttyUSB90.
#                                     Prints "export MONO_CONFIG=..." for the program's process:
#                                     eval "$(stubs/controller.sh start)"
#   stubs/controller.sh stop          stops what start started.
# Mono 6.8's SerialPort.Open fails on a pty ("Inappropriate ioctl for device": no modem lines);
# the dllmap line below sends its set_signal call to libc instead, leaving SerialPort unchanged.
set -u
here=$(cd "$(dirname "$0")" && pwd)
run=/tmp/ixvavik-controller
mkdir -p "$run"

stop() {
  for f in "$run/controller.pid" "$run/socat.pid"; do
    [ -f "$f" ] && kill "$(cat "$f")" 2>/dev/null
    rm -f "$f"
  done
}

if [ "${1:-start}" = stop ]; then stop; exit 0; fi

cfg=$run/mono.config
sed '/<dllmap dll="MonoPosixHelper"/i\	<dllmap dll="MonoPosixHelper" name="set_signal" target="libc.so.6" os="!windows"><dllentry dll="libc.so.6" name="set_signal" target="abs"/></dllmap>' /etc/mono/config > "$cfg"

exe=$here/Controller/bin/Debug/net48/Controller.exe
if [ ! -f "$exe" ] || [ "$here/Controller/Controller.vb" -nt "$exe" ]; then
  dotnet build "$here/Controller/Controller.vbproj" -nologo -v q >&2 || { echo "stand-in build failed" >&2; exit 1; }
fi

stop
socat pty,raw,echo=0,link=/dev/ttyUSB90 pty,raw,echo=0,link=/dev/ttyUSB91 >"$run/socat.log" 2>&1 &
echo $! > "$run/socat.pid"
for i in $(seq 50); do [ -e /dev/ttyUSB91 ] && [ -e /dev/ttyUSB90 ] && break; sleep 0.1; done

MONO_CONFIG=$cfg mono "$exe" /dev/ttyUSB91 9600 "${2:-$here/Controller/registers.txt}" >"$run/controller.log" 2>&1 &
echo $! > "$run/controller.pid"
for i in $(seq 100); do grep -q "stand-in on" "$run/controller.log" && break; sleep 0.1; done
grep -q "stand-in on" "$run/controller.log" || { echo "stand-in did not start:" >&2; cat "$run/controller.log" >&2; exit 1; }
echo "export MONO_CONFIG=$cfg"
