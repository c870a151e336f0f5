#!/usr/bin/env bash
# The test command: fresh curricula_db, build, run the xunit tests under Mono in a virtual X display.
set -euo pipefail
cd "$(dirname "$0")/.."

RESET_DB=1 bash scripts/setup.sh
dotnet build -nologo tests/AssistantPro.Tests.vbproj
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
# The tests run in the program's culture (Russian), as scripts/start.sh runs it.
LANG=ru_RU.UTF-8 MONO_IOMAP=all xvfb-run -a mono "$runner" tests/bin/Debug/net48/AssistantPro.Tests.dll "$@"
