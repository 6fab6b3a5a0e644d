#!/usr/bin/env bash
# Builds every part and runs all tests under Mono (see README.md).
set -e
cd "$(dirname "$0")"
export MONO_IOMAP=all
for proj in 001_FSImaging/src/FSImaging.vbproj stubs/*/*.vbproj 003_RenveNex/src/RenveNex.vbproj 002_RenveNexEngine/src/RenveNexEngine.vbproj tests/*/*.vbproj; do
  [ -f "$proj" ] || continue
  dotnet build "$proj" -nologo -v q -clp:ErrorsOnly >/dev/null || { dotnet build "$proj" -nologo -v q -clp:ErrorsOnly; exit 1; }
done
runnerdir=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48
status=0
for dll in tests/*/bin/Debug/net48/*.Tests.dll; do
  # The runner sits beside the tests, so the program finds its Data and Media folders there.
  bin=$(dirname "$dll")
  cp -n $runnerdir/* "$bin"/
  if [ -n "${DISPLAY:-}" ]; then timeout 1800 mono --debug "$bin/xunit.console.exe" "$dll" -noappdomain || status=1
  else xvfb-run -a timeout 1800 mono --debug "$bin/xunit.console.exe" "$dll" -noappdomain || status=1; fi
done
exit $status
