#!/bin/bash
# Builds every project that compiles (Debug, net48), then, with "test", runs the tests under Mono and Xvfb.
# Usage: ./build.sh [test]
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build Prirolio.slnx -nologo -clp:ErrorsOnly -v:q
if [ "${1:-}" = test ]; then
  export PATH="$PWD/stubs/shell:$PATH"
  runner=$(find "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472" -name xunit.console.exe | head -1)
  cd tests/bin/Debug
  xvfb-run -a mono "$runner" Prirolio.Tests.dll -parallel none
fi
