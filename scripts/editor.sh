#!/usr/bin/env bash
# Starts the CMS editor (WebContentWINUI) under Mono. The services must be running
# (scripts/services.sh start); builds nothing (dotnet build WebContent.sln first).
# Where there is no display it runs under Xvfb (1280x1024: the sign-in checks for at least 1024x768).
# Sign in with the seed user admin / admin.
set -euo pipefail
ROOT="$(cd "$(dirname "$0")/.." && pwd)"
BIN="$ROOT/WebContentWINUI/src/bin/Debug/net48"
export MONO_IOMAP=all
export USERPROFILE="${USERPROFILE:-$ROOT/run/userprofile}"
mkdir -p "$USERPROFILE"
cd "$BIN"
if [ -n "${DISPLAY:-}" ]; then
    exec mono WebContentWINUI.exe "$@"
else
    exec xvfb-run -a -s "-screen 0 1280x1024x24" mono WebContentWINUI.exe "$@"
fi
