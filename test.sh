#!/bin/bash
# Builds both programs and their tests, then runs all tests under Mono and Xvfb.
set -e
cd "$(dirname "$0")"
runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
for tests in 001_AstrogateStars/tests/AstrogateStars.Tests 002_WindowsApplication1/tests/WindowsApplication1.Tests; do
  dotnet build -v q "$tests.vbproj"
done
for tests in 001_AstrogateStars/tests/AstrogateStars.Tests 002_WindowsApplication1/tests/WindowsApplication1.Tests; do
  MONO_IOMAP=all xvfb-run -a mono "$runner" "$(dirname $tests)/bin/Debug/net48/$(basename $tests).dll" -parallel none
done
