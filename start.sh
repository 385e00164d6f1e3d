#!/usr/bin/env bash
# Builds CU2024 (incrementally) and starts it on Mono (under Xvfb when there is no display).
set -e
cd "$(dirname "$0")"
export MONO_IOMAP=all
# The program reads and writes dates and amounts the Italian way.
export LANG=it_IT.UTF-8
# The code builds its temporary files from %TEMP% and saves prints on the Desktop.
export TEMP="${TEMP:-/tmp}"
mkdir -p "$HOME/Desktop"
exe=001_CU2024/src/bin/Debug/CU2024.exe
dotnet build 001_CU2024/src/CU2024.vbproj -c Debug -nologo -v q -clp:ErrorsOnly >&2
if [ -z "$DISPLAY" ]; then
  exec xvfb-run -a -s "-screen 0 1600x1200x24" mono "$exe" "$@"
fi
exec mono "$exe" "$@"
