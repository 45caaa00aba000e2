#!/bin/sh
# Builds the launcher and starts it with the stand-ins from stubs/.
set -e
cd "$(dirname "$0")"
./build.sh
export PATH="$PWD/stubs:$PATH"
stubs/ldap/slapd.sh start
trap 'stubs/ldap/slapd.sh stop' EXIT
mono src/bin/Debug/net48/XAccntLauncher.exe
