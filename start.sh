#!/usr/bin/env bash
# Builds Sázkař, starts the stand-in web server of stubs/Server on this machine, runs the program with
# http_proxy pointing at that server (so the program's own URLs stay as they are), and stops the server after.
# PORT picks the server's port; NOSERVER=1 runs without it (the version check then fails).
set -e
cd "$(dirname "$0")"
port=${PORT:-8917}
dotnet build src/Szka.vbproj -nologo -v q
dotnet build stubs/Server/Server.vbproj -nologo -v q
if [ -z "$NOSERVER" ]; then
  mono stubs/Server/bin/Debug/net48/Server.exe "$port" stubs/www &
  server=$!
  trap 'kill $server' EXIT
  sleep 1
fi
cd src/bin/Debug/net48
LANG=cs_CZ.UTF-8 http_proxy=http://127.0.0.1:$port mono Szka.exe
