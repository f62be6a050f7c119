#!/usr/bin/env bash
# Builds every part, then runs all tests with the xunit console runner under Mono and Xvfb.
set -eu
cd "$(dirname "$0")/.."
dotnet build -nologo -v q
export MONO_IOMAP=all
cd tests/bin/Debug/net48
timeout 1800 xvfb-run -a mono xunit.console.exe Tests.dll -parallel none -noappdomain
