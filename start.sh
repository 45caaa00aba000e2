#!/bin/sh
# Builds the launcher and starts it.
set -e
cd "$(dirname "$0")"
./build.sh
mono src/bin/Debug/net48/XAccntLauncher.exe
