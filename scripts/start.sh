#!/usr/bin/env bash
# Builds and starts the program with what it needs from stubs/ (under xvfb-run where no display is set).
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build src -nologo -v q
source scripts/servicios.sh
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then
  mono src/bin/Debug/net48/FilaVirtualOperador.exe
else
  xvfb-run -a mono src/bin/Debug/net48/FilaVirtualOperador.exe
fi
