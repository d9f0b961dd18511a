#!/usr/bin/env bash
# Builds the program, starts the stand-ins on 127.0.0.1 (stubs/standins.sh), points the program's
# settings at them and starts it under Mono (and Xvfb where there is no display).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src -v q -nologo
trap 'standins_stop 2>/dev/null' EXIT
. stubs/standins.sh
cd src/bin/Debug/net48
standins_config TS3ServerCreator.exe.config
if [ -n "${DISPLAY:-}" ]; then
  MONO_IOMAP=all mono TS3ServerCreator.exe
else
  MONO_IOMAP=all xvfb-run -a -s "-screen 0 1400x900x24" mono TS3ServerCreator.exe
fi
