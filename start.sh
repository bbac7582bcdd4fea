#!/usr/bin/env bash
# Starts the program here: builds it and the browser engine stand-in, serves the update server stand-in
# (stubs/update-server) on 127.0.0.1 and runs the program under Mono, under xvfb-run when no display is set.
set -e
cd "$(dirname "$0")"
dotnet build src -v q -nologo
dotnet build stubs/mono-webkit -v q -nologo
port=${UPDATE_PORT:-8765}
stubs/update-server/serve "$port" >/dev/null 2>&1 &
server=$!
trap 'kill $server' EXIT
sleep 1
export VA_UPDATE_SERVER=http://127.0.0.1:$port/ MONO_BROWSER_ENGINE=webkit MONO_PATH=stubs/mono-webkit/bin/Debug/net48
if [ -n "$DISPLAY" ]; then
  mono src/bin/Debug/net48/TrafficSuiteVAFenvoZo.exe
else
  xvfb-run -a -s "-screen 0 1920x1080x24" mono src/bin/Debug/net48/TrafficSuiteVAFenvoZo.exe
fi
