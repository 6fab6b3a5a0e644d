#!/usr/bin/env bash
# Builds and starts the program under Mono; without a display: xvfb-run -a ./start.sh
set -e
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build 002_RenveNexEngine/src/RenveNexEngine.vbproj -nologo -v q -clp:ErrorsOnly
exec mono 002_RenveNexEngine/src/bin/Debug/net48/RenveNexEngine.exe "$@"
