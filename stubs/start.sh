#!/usr/bin/env bash
# Starts the program as a user does here, in one command: sets this machine up for the stand-ins
# when it isn't yet (stubs/setup.sh, as root), builds the program, starts the stand-in server, runs
# the program under Xvfb from run/ with stubs/bin first on PATH, and stops the server when the
# program ends. Usage: bash stubs/start.sh
set -euo pipefail
cd "$(dirname "$0")/.."
if ! grep -q "content\.example" /etc/hosts || [ ! -f stubs/certs/server.pfx ] || [ ! -f stubs/Server/bin/Server.exe ]; then
  if [ "$(id -u)" = 0 ]; then bash stubs/setup.sh; else sudo bash stubs/setup.sh; fi
fi
dotnet build src -nologo -v q
# The music and picture scans stop at the first of these folders that is missing.
mkdir -p stubs/logs run "$HOME/Music" "$HOME/Pictures" "$HOME/Desktop"
started=$(grep -c "listening on" stubs/logs/server.log 2>/dev/null || true)
mono stubs/Server/bin/Server.exe > stubs/logs/server.out 2>&1 &
server=$!
trap 'kill $server 2>/dev/null || true' EXIT
# The server logs "listening on" once both ports are open (a bare connection to wait for it
# would be logged as a failed TLS handshake).
for _ in $(seq 50); do n=$(grep -c "listening on" stubs/logs/server.log 2>/dev/null || true); [ "${n:-0}" -gt "${started:-0}" ] && break; sleep 0.2; done
cd run
PATH="$PWD/../stubs/bin:$PATH" xvfb-run -a -s "-screen 0 1400x900x24" mono ../src/bin/Debug/net48/DordaRix.exe
