#!/bin/sh
# Builds the launcher and its tests.
set -e
cd "$(dirname "$0")"
dotnet build tests/XAccntLauncher.Tests -nologo -v q
