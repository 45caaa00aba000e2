#!/bin/sh
# Builds the launcher, its tests and the stand-ins in stubs/.
set -e
cd "$(dirname "$0")"
dotnet build tests/XAccntLauncher.Tests -nologo -v q
dotnet build stubs/UpdateServer -nologo -v q
for dir in src/bin/Debug/net48 tests/XAccntLauncher.Tests/bin/Debug/net48; do
    gcc -shared -fPIC -Wall -o $dir/libadvapi32.so stubs/advapi32.c -lpam
done
