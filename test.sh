#!/bin/bash
# Builds both programs and their tests, then runs all tests under Mono in one Xvfb display.
set -e
cd "$(dirname "$0")"
if [ -z "$TESTS_IN_XVFB" ]; then TESTS_IN_XVFB=1 exec xvfb-run -a -s "-screen 0 1280x1024x24 -noreset" bash "$0"; fi
runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
for tests in 001_AstrogateStars/tests/AstrogateStars.Tests 002_WindowsApplication1/tests/WindowsApplication1.Tests; do
  dotnet build -v q "$tests.vbproj"
done
for tests in 001_AstrogateStars/tests/AstrogateStars.Tests 002_WindowsApplication1/tests/WindowsApplication1.Tests; do
  MONO_IOMAP=all timeout 900 mono "$runner" "$(dirname $tests)/bin/Debug/net48/$(basename $tests).dll" -parallel none -noappdomain
done
