#!/bin/sh
# Builds everything and runs all tests; needs a display (DISPLAY), e.g. Xvfb.
set -e
cd "$(dirname "$0")"
./build.sh
export PATH="$PWD/stubs:$PATH"
stubs/ldap/slapd.sh start
# The update check's server: the stand-in, as the HTTP proxy, serving XAL_UPDATES.
export XAL_UPDATES="${TMPDIR:-/tmp}/xal-updates" http_proxy=http://127.0.0.1:3390/
mkdir -p "$XAL_UPDATES"
mono stubs/UpdateServer/bin/Debug/net48/UpdateServer.exe 3390 "$XAL_UPDATES" &
trap "kill $!; stubs/ldap/slapd.sh stop" EXIT
mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe \
    tests/XAccntLauncher.Tests/bin/Debug/net48/XAccntLauncher.Tests.dll -noshadow -parallel none
