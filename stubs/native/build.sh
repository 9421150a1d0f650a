#!/bin/sh
# Builds the native stand-ins (libunlha32.so, libkernel32.so) into stubs/native/build/.
set -e
cd "$(dirname "$0")"
mkdir -p build
gcc -shared -fPIC -O2 -Wall -Werror -o build/libunlha32.so unlha32.c $(pkg-config --cflags --libs liblhasa)
gcc -shared -fPIC -O2 -Wall -Werror -o build/libkernel32.so kernel32.c
