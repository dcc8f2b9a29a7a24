#!/usr/bin/env bash
# Builds everything (the page, the stand-ins, the tests) and runs the xunit tests under Mono.
set -eu
cd "$(dirname "$0")"
dotnet build tests/Tests.vbproj -nologo -v q
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" tests/bin/site/bin/Tests.dll -noshadow -parallel none
