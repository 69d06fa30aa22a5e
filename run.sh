#!/usr/bin/env bash
# Builds the program when needed and starts it under Mono (in a virtual display when there is none).
set -e
cd "$(dirname "$0")"
dotnet build src/VALVOFEN.vbproj -nologo -v q
export MONO_IOMAP=all
if [ -z "${DISPLAY:-}" ]; then
  exec xvfb-run -a -s "-screen 0 1280x1024x24" mono src/bin/VALVOFEN.exe "$@"
fi
exec mono src/bin/VALVOFEN.exe "$@"
