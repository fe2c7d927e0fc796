#!/usr/bin/env bash
# Builds the utility and starts it with the CT424 stand-in (stubs/CT424Device) on a pseudo-terminal.
# Usage: ./start.sh [readings file] [ModBus ID]   (the readings file defaults to stubs/CT424Device/readings.txt)
set -e
here=$(cd "$(dirname "$0")" && pwd)
readings=$(realpath "${1:-$here/stubs/CT424Device/readings.txt}")
mkdir -p "$here/stubs/modemlines/bin"
gcc -shared -fPIC -O2 -o "$here/stubs/modemlines/bin/libmodemlines.so" "$here/stubs/modemlines/modemlines.c" -ldl
dotnet build "$here/src/CT424.vbproj" -nologo -v q
dotnet build "$here/stubs/CT424Device/CT424Device.vbproj" -nologo -v q
export MONO_REGISTRY_PATH=${MONO_REGISTRY_PATH:-$HOME/.ct424-registry}
export MONO_IOMAP=all
mkdir -p "$HOME/Desktop" # where Mono's file dialogs open
export LD_PRELOAD="$here/stubs/modemlines/bin/libmodemlines.so"
# The stand-in runs until its standard input, this script's pipe to it, closes.
coproc DEVICE { exec mono "$here/stubs/CT424Device/bin/Debug/net48/CT424Device.exe" "$readings" ${2:+"$2"}; }
read -r ready <&"${DEVICE[0]}"
echo "$ready"
run=(mono "$here/src/bin/Debug/net48/CT424.exe")
[ -n "$DISPLAY" ] || run=(xvfb-run -a "${run[@]}")
"${run[@]}"
