#!/bin/bash
# Builds every project that compiles (Debug, net48), then, with "test", runs the tests under Mono and Xvfb.
# Usage: ./build.sh [test]
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build Prirolio.slnx -nologo -clp:ErrorsOnly -v:q
if [ "${1:-}" = test ]; then
  export PATH="$PWD/stubs/shell:$PATH"
  cd tests/bin/Debug
  xvfb-run -a -s "-screen 0 1600x1000x24" mono --debug xunit.console.exe Prirolio.Tests.dll -noappdomain -parallel none
fi
