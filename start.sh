#!/usr/bin/env bash
# Builds and starts the program under Mono, with what it needs from stubs/ and from the Windows host:
# the Run key in Mono's registry; the update server's stand-in, a static file server on 127.0.0.1
# (port UPDATE_PORT, 8765 by default) for stubs/update-server, set in JalsaTix.exe.config and ended
# with the program; and, where there is no display, an Xvfb of its own (:98) with openbox and trayer
# (a system tray for the tray icon).
set -eu
cd "$(dirname "$0")"
dotnet build src/JalsaTix.vbproj -c Release >/dev/null
# The Windows host's part: the current user's Run key, which Windows always has.
mkdir -p ~/.mono/registry/CurrentUser/software/microsoft/windows/currentversion/run
pids=()
trap 'kill ${pids[@]+"${pids[@]}"} 2>/dev/null' EXIT
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :98 -screen 0 1280x1024x24 >/dev/null 2>&1 & pids+=($!)
  export DISPLAY=:98
  sleep 1
  openbox >/dev/null 2>&1 & pids+=($!)
  trayer --edge top --align right --widthtype request --height 32 >/dev/null 2>&1 & pids+=($!)
fi
port=${UPDATE_PORT:-8765}
python3 -m http.server "$port" --bind 127.0.0.1 --directory stubs/update-server >/dev/null 2>&1 & pids+=($!)
sed -i "/name=\"UpdateFolder\"/{n;s|<value>.*</value>|<value>http://127.0.0.1:$port/</value>|}" src/bin/Release/net48/JalsaTix.exe.config
mono src/bin/Release/net48/JalsaTix.exe "$@"
