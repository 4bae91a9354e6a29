#!/usr/bin/env bash
# Builds everything and runs all tests under Mono and Xvfb, with the stand-ins of stubs/:
# ipconfig and ping on PATH, the web stand-in as HTTP proxy (the tests start it), a fresh HOME
# (so the settings are new), and a private mount namespace so that tests can map host names.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build MYIPBasic.slnx -v q -nologo
bash stubs/start-cups.sh
runner=$(find "$(dotnet nuget locals global-packages -l | sed 's/^[^:]*: //')" -path '*xunit.runner.console/2.9.3/tools/net48/xunit.console.exe')
export HOME=$(mktemp -d) PATH="$PWD/stubs/bin:$PATH" http_proxy=http://127.0.0.1:18181 MONO_IOMAP=all
log=$(mktemp)
status=0
unshare -m xvfb-run -a -s "-screen 0 1024x768x24" mono "$runner" tests/MYIPBasic.Tests/bin/Debug/net48/MYIPBasic.Tests.dll -parallel none "$@" | tee "$log" || status=$?
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\).*/echo "$((\1-\2-\3)) passed, $((\2+\3)) failed"/p' "$log" | sh
exit $status
