#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono inside a virtual display.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/Tests.vbproj -nologo -v q
PAKETE=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
TESTS="$PWD/tests/bin/Debug/Tests.dll"
# the tests run in a folder of their own, as a new user (home, registry, settings, temp files)
ORDNER=$(mktemp -d)
mkdir "$ORDNER/home"
STATUS=0
(cd "$ORDNER" && HOME="$ORDNER/home" TMPDIR="$ORDNER" MONO_IOMAP=all \
  xvfb-run -a -s "-screen 0 1280x1024x24" mono "$PAKETE/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" \
  "$TESTS" -parallel none -noshadow "$@") | tee "$ORDNER/ausgabe.txt" || STATUS=$?
# the plain closing line: N passed, N failed
grep -oE 'Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+' "$ORDNER/ausgabe.txt" | tail -1 |
  awk -F'[:,] *' '{print $2-$4-$6-$8 " passed, " $4+$6 " failed, " $8 " skipped"}'
rm -rf "$ORDNER"
exit $STATUS
