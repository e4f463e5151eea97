#!/bin/sh
# Builds everything and runs the tests under Mono on a virtual X display (Xvfb).
# The xUnit results are written to out/test-results.xml.
set -e
cd "$(dirname "$0")"
dotnet build SolbeLor.sln
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
mkdir -p out
cd tests/SolbeLor.Tests/bin/Debug/net48
MONO_IOMAP=all timeout 1800 xvfb-run -a -n $(( $$ % 500 + 100 )) -s "-screen 0 1280x1024x24" mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    SolbeLor.Tests.dll -noshadow -parallel none -xml ../../../../../out/test-results.xml "$@"
