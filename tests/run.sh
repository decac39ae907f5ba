#!/bin/bash
# Builds the program, the stand-in device and the tests, then runs the tests under Xvfb inside the
# stand-in link (stubs/link.sh), with the stand-in device answering. The results go to
# tests/TestResults/results.xml.
set -e
cd "$(dirname "$0")/.."
dotnet build -nologo -v q tests/VelviRix.Tests
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
mkdir -p tests/TestResults
xvfb-run -a -s "-screen 0 1024x768x24" stubs/link.sh mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/VelviRix.Tests/bin/Debug/net48/VelviRix.Tests.dll -noshadow -parallel none -xml tests/TestResults/results.xml
