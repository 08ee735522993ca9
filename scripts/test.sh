#!/usr/bin/env bash
# Builds the program and its tests, and runs the tests against the SQL Server stand-in.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests -nologo -v q
source scripts/servicios.sh --reset
export MONO_IOMAP=all
paquetes="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')"
xvfb-run -a mono "$paquetes/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" \
  tests/bin/Debug/net48/FilaVirtualOperador.Tests.dll -parallel none -appdomains required "$@"
