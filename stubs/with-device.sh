#!/bin/bash
# Stand-in for the serial keyboard device: with-device.sh PATH COMMAND...
# Builds the device stand-in (device/), links a pseudo-terminal at PATH to it with socat, and runs
# COMMAND with MONO_CONFIG set to a copy of Mono's config in which set_signal (DTR and RTS) is
# forgiven, since Mono's SerialPort can't open a pseudo-terminal otherwise. PATH is also handed to
# COMMAND as SERKYBD_PORT. What it started is stopped when COMMAND ends.
set -eu
port=$1
shift
here=$(cd "$(dirname "$0")" && pwd)
dotnet build -nologo -v q "$here/device" >/dev/null
config=$(mktemp)
sed '0,/<dllmap dll="MonoPosixHelper"/s||<dllmap dll="MonoPosixHelper"><dllentry dll="libc.so.6" name="set_signal" target="abs"/></dllmap>\n&|' /etc/mono/config >"$config"
socat PTY,link="$port",raw,echo=0 EXEC:"mono $here/device/bin/Debug/net48/SerialDevice.exe" &
device=$!
trap 'kill $device; rm -f "$config"' EXIT
while [ ! -e "$port" ]; do sleep 0.1; done
MONO_CONFIG=$config SERKYBD_PORT=$port "$@"
