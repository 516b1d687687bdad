#!/bin/sh
# Builds the KERNEL32 INI stand-in (libkernel32ini.so) into the given folder (default: bin/ at the root).
set -e
here=$(cd "$(dirname "$0")" && pwd)
out=${1:-$here/../../bin}
mkdir -p "$out"
gcc -shared -fPIC -O2 -Wall -o "$out/libkernel32ini.so" "$here/kernel32ini.c"
