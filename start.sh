#!/bin/sh
# Builds the launcher and starts it with the stand-ins from stubs/.
set -e
cd "$(dirname "$0")"
./build.sh
export PATH="$PWD/stubs:$PATH"
mono src/bin/Debug/net48/XAccntLauncher.exe
