#!/usr/bin/env bash
# Builds everything and runs the tests (tests/) under Mono and Xvfb, with the modem-line stand-in preloaded.
set -e
here=$(cd "$(dirname "$0")" && pwd)
mkdir -p "$here/stubs/modemlines/bin"
gcc -shared -fPIC -O2 -o "$here/stubs/modemlines/bin/libmodemlines.so" "$here/stubs/modemlines/modemlines.c" -ldl
export MONO_REGISTRY_PATH=$(mktemp -d)
export MONO_IOMAP=all
export LD_PRELOAD="$here/stubs/modemlines/bin/libmodemlines.so"
xvfb-run -a dotnet test "$here/tests/CT424.Tests.vbproj" "$@"
