#!/usr/bin/env bash
# Starts VISITMYIPBASIC under Mono (under Xvfb when there is no display).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build MYIPBasic.slnx -v q -nologo >/dev/null
run=(mono VISITMYIPBASIC/src/bin/Debug/net48/VISITMYIPBASIC.exe)
[ -n "${DISPLAY:-}" ] || run=(xvfb-run -a -s "-screen 0 1024x768x24" "${run[@]}")
"${run[@]}"
