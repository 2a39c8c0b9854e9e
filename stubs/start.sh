#!/usr/bin/env bash
# Starts TorveLin under Mono with the stand-ins of stubs/: the portale web server (the portal and
# the help site, reached through http_proxy) and the mono-webkit browser engine. The server stops
# when the program exits. Under Xvfb where there is no display.
set -e
cd "$(dirname "$0")/.."
for p in src/TorveLin.vbproj stubs/mono-webkit/mono-webkit.vbproj stubs/portale/portale.vbproj; do
  dotnet build "$p" -nologo -v q > /dev/null
done
port=$(python3 -c 'import socket; s=socket.socket(); s.bind(("127.0.0.1", 0)); print(s.getsockname()[1])')
mono stubs/portale/bin/Debug/net48/portale.exe "$port" &
trap 'kill $! 2>/dev/null' EXIT
export MONO_BROWSER_ENGINE=webkit MONO_PATH="$PWD/stubs/mono-webkit/bin/Debug/net48" http_proxy="http://127.0.0.1:$port"
if [ -n "$DISPLAY" ]; then mono src/bin/Debug/net48/TorveLin.exe; else xvfb-run -a mono src/bin/Debug/net48/TorveLin.exe; fi
