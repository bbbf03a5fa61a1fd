#!/bin/sh
# Stand-in for the controller / transmitter device: builds what is missing, then runs Device.exe
# behind socat on a pseudo-terminal linked at <port-path> (default /dev/ttyUSB7, a name that Mono's
# SerialPort.GetPortNames lists). Prints the port, the socat PID, the side file and the LD_PRELOAD
# line for the program.
# Usage: start-device.sh <config-file> [port-path]
set -e
here=$(cd "$(dirname "$0")" && pwd)
config=$(cd "$(dirname "$1")" && pwd)/$(basename "$1")
port=${2:-/dev/ttyUSB7}
build=$here/build
mkdir -p "$build"
exe=$build/art/bin/Device/debug/Device.exe
fresh() { [ -f "$1" ] && [ -z "$(find "$here" -maxdepth 1 -name "$2" -newer "$1")" ]; }
fresh "$exe" 'Device.*' || dotnet build "$here/Device.vbproj" --artifacts-path "$build/art" >"$build/build.log" 2>&1 && touch "$exe" || { cat "$build/build.log"; exit 1; }
fresh "$build/ptyshim.so" ptyshim.c || gcc -shared -fPIC -o "$build/ptyshim.so" "$here/ptyshim.c" -ldl
[ -L "$port" ] && rm -f "$port"
socat pty,raw,echo=0,link="$port" EXEC:"mono $exe $config" >"$build/socat.log" 2>&1 &
pid=$!
i=0
while [ ! -e "$port" ]; do
    i=$((i + 1))
    [ $i -gt 100 ] && { echo "no port after 10 s"; cat "$build/socat.log"; exit 1; }
    sleep 0.1
done
echo "port: $port"
echo "socat pid: $pid (stop with: kill $pid)"
echo "side file for live values: $config.set"
echo "export PTYSHIM=$build/ptyshim.so"
echo "start the program with: LD_PRELOAD=\$PTYSHIM MONO_IOMAP=all mono <program>.exe"
