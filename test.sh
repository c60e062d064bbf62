#!/bin/sh
# Builds every part with its tests, then runs the tests under Mono; forms need a display: xvfb-run -a -s -noreset ./test.sh
set -e
cd "$(dirname "$0")"
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
for part in 001_48 002_410 003_part 004_WindowsApplication1 005_WindowsApplication1; do
  dotnet build "$part/tests" -nologo -v quiet
  mono "$runner" "$part/tests/bin/Debug/net48/Tests.dll" -noappdomain -parallel none
done
