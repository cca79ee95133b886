#!/bin/bash
# Builds every project that compiles (Debug, net48), then, with "test", runs the tests under Mono and Xvfb.
# Usage: ./build.sh [test]
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build Prirolio.slnx -nologo -clp:ErrorsOnly -v:q
if [ "${1:-}" = test ]; then
  export PATH="$PWD/stubs/shell:$PATH"
  stubs/Smtp/make-cert.sh >/dev/null
  cd tests/bin/Debug
  # Each test class runs in a process of its own: the program is started once per class, as a user starts it.
  failed=0
  for class in $(ls ../../*Tests.vb | xargs -n1 basename | sed 's/\.vb$//'); do
    timeout 900 xvfb-run -a -s "-screen 0 1920x1200x24" mono --debug xunit.console.exe Prirolio.Tests.dll \
      -noappdomain -parallel none -class "Prirolio.Tests.$class" || { echo "FAILED: $class"; failed=1; }
  done
  exit $failed
fi
