#!/bin/bash
# Builds GolfScore if needed, then starts it under Mono. Data lives in /GolfScore.
set -e
cd "$(dirname "$0")"
[ -f src/bin/Debug/net48/GolfScore.exe ] || dotnet build src/GolfScore.vbproj -v q
export MONO_IOMAP=all LANG=ja_JP.UTF-8 FONTCONFIG_FILE="$PWD/fonts.conf"
exec mono src/bin/Debug/net48/GolfScore.exe "$@"
