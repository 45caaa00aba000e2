#!/bin/sh
# Builds everything and runs all tests; needs a display (DISPLAY), e.g. Xvfb.
set -e
cd "$(dirname "$0")"
./build.sh
export PATH="$PWD/stubs:$PATH"
stubs/ldap/slapd.sh start
trap 'stubs/ldap/slapd.sh stop' EXIT
mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe \
    tests/XAccntLauncher.Tests/bin/Debug/net48/XAccntLauncher.Tests.dll -noshadow -parallel none
