#!/bin/bash
# Builds both parts (through the test project, which references them) and runs the tests.
set -e
cd "$(dirname "$0")"
dotnet build tests/FenraNia.Tests/FenraNia.Tests.vbproj
mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe tests/FenraNia.Tests/bin/Debug/net48/FenraNia.Tests.dll
