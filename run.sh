#!/usr/bin/env bash
# Builds the program when needed and starts it under Mono (in a virtual display when there is none).
set -e
cd "$(dirname "$0")"
dotnet build src/VALVOFEN.vbproj -nologo -v q
export MONO_IOMAP=all
# Without a locale Mono formats money with the generic sign "¤", which the program cannot read back.
case "${LANG:-C}" in C|C.*|POSIX) export LANG=en_US.UTF-8 ;; esac
if [ -z "${DISPLAY:-}" ]; then
  exec xvfb-run -a -s "-screen 0 1280x1024x24" mono src/bin/VALVOFEN.exe "$@"
fi
exec mono src/bin/VALVOFEN.exe "$@"
