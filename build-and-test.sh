#!/bin/bash
# Builds both parts (through the test project, which references them) and runs the tests.
# The tests keep their settings in a home folder of their own.
set -e
cd "$(dirname "$0")"
dotnet build tests/FenraNia.Tests/FenraNia.Tests.vbproj
runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe
HOME=$(mktemp -d) mono "$runner" tests/FenraNia.Tests/bin/Debug/net48/FenraNia.Tests.dll
