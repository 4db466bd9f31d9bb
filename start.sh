#!/usr/bin/env bash
# Builds and starts the program under Mono, with what it needs from stubs/ (under Xvfb where there is no display).
set -eu
cd "$(dirname "$0")"
dotnet build src/JalsaTix.vbproj -c Release >/dev/null
if [ -z "${DISPLAY:-}" ]; then exec xvfb-run -a mono src/bin/Release/net48/JalsaTix.exe "$@"; fi
mono src/bin/Release/net48/JalsaTix.exe "$@"
