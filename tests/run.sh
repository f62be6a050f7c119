#!/usr/bin/env bash
# Builds every part, starts the stand-in update service on localhost:5123, runs all tests with the
# xunit console runner under Mono and Xvfb, then stops the service.
set -eu
cd "$(dirname "$0")/.."
dotnet build -nologo -v q
export WEBSERVICE_STUB_LOG=$(mktemp)
dotnet stubs/WebServiceUpdateStub/bin/Debug/net10.0/WebServiceUpdateStub.dll --urls http://localhost:5123 > "$WEBSERVICE_STUB_LOG" 2>&1 &
stub=$!
trap 'kill $stub' EXIT
for i in $(seq 100); do (exec 3<>/dev/tcp/localhost/5123) 2>/dev/null && break; sleep 0.2; done
kill -0 $stub
export MONO_IOMAP=all
cd tests/bin/Debug/net48
timeout 1800 xvfb-run -a mono xunit.console.exe Tests.dll -parallel none -noappdomain
