#!/usr/bin/env bash
# Starts 仕入先マスタ メンテナンス under Mono with all it needs: the PostgreSQL database with its
# tables and seed data, the settings and screen definition (copied beside the exe by the build).
# Without a DISPLAY it opens the window on a virtual screen (Xvfb :99, with openbox where it is
# installed, so that the focus comes back to the form after a lookup).
set -euo pipefail
cd "$(dirname "$0")"
bash src/DB/setup.sh
dotnet build src/H1208SA.vbproj -nologo -v q
if [ -z "${DISPLAY:-}" ]; then
  pgrep -f "Xvfb :99" >/dev/null || (Xvfb :99 -screen 0 1280x1024x24 >/dev/null 2>&1 &)
  export DISPLAY=:99
  sleep 1
  if command -v openbox >/dev/null && ! pgrep -x openbox >/dev/null; then (openbox >/dev/null 2>&1 &); fi
fi
cd src/bin/Debug/net48
MONO_IOMAP=all exec mono H1208SA.exe
