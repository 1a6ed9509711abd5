#!/usr/bin/env bash
# Builds and starts Sign'O'Matic under Mono, with the banner server stand-in on this machine.
# PORT (default 8080) is the stand-in's port; BANNERS (default its banners/ folder) what it serves.
set -eu
cd "$(dirname "$0")"
PORT=${PORT:-8080}
BANNERS=${BANNERS:-stubs/BannerServer/banners}
dotnet build src/SignOMatic.vbproj -v q -nologo
dotnet build stubs/BannerServer/BannerServer.vbproj -v q -nologo
mono stubs/BannerServer/bin/Debug/net48/BannerServer.exe "$PORT" "$BANNERS" &
server=$!
trap 'kill $server' EXIT
cd src/bin/Debug/net48
export MONO_IOMAP=all http_proxy=http://127.0.0.1:$PORT
if [ -n "${DISPLAY:-}" ]; then mono SignOMatic.exe; else xvfb-run -a mono SignOMatic.exe; fi
