#!/usr/bin/env bash
# The start command: PostgreSQL and curricula_db ready (data kept), build, run the program under Mono.
set -euo pipefail
cd "$(dirname "$0")/.."

bash scripts/setup.sh
dotnet build -nologo src/AssistantPro.vbproj
export MONO_IOMAP=all
# The program runs in its users' culture (Russian dates and numbers); Mono takes it from LANG.
export LANG=ru_RU.UTF-8
if [ -z "${DISPLAY:-}" ]; then
  exec xvfb-run -a -s "-screen 0 1920x1080x24" mono src/bin/Debug/net48/AssistantPro.exe "$@"
fi
exec mono src/bin/Debug/net48/AssistantPro.exe "$@"
