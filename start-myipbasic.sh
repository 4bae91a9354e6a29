#!/usr/bin/env bash
# Starts MYIP Basic under Mono (under Xvfb when there is no display) with the stand-ins of
# stubs/: the web stand-in as HTTP proxy, ipconfig and ping on PATH, the CUPS PDF printer.
# --online maps www.google.com to 127.0.0.1 in a private mount namespace, so the connection
# status is ON and the network listing runs.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build MYIPBasic.slnx -v q -nologo >/dev/null
bash stubs/start-cups.sh
mono stubs/WebServer/bin/Debug/net48/WebServer.exe 18080 "$PWD/stubs/WebServer/fileversion.txt" &
trap "kill $!" EXIT
export PATH="$PWD/stubs/bin:$PATH" http_proxy=http://127.0.0.1:18080 MONO_IOMAP=all
run=(mono MYIPBasic/src/bin/Debug/net48/MYIPBasic.exe)
[ -n "${DISPLAY:-}" ] || run=(xvfb-run -a -s "-screen 0 1024x768x24" "${run[@]}")
if [ "${1:-}" = --online ]; then
  hosts=$(mktemp)
  { cat /etc/hosts; echo "127.0.0.1 www.google.com"; } > "$hosts"
  unshare -m sh -c 'mount --bind "$0" /etc/hosts && exec "$@"' "$hosts" "${run[@]}"
else
  "${run[@]}"
fi
