#!/usr/bin/env bash
# Starts Award Statistics under Mono: builds it when needed, puts DXCC.xml and ADIFspec.xml into
# its data folder and runs it, under xvfb-run when there is no display.
set -e
here=$(cd "$(dirname "$0")" && pwd)
bin="$here/src/bin/Debug/net48"
[ -f "$bin/projAwardStatistics.exe" ] || dotnet build "$here/src/projAwardStatistics.vbproj"
data="$HOME/.config/projAwardStatistics"
mkdir -p "$data"
cp "$bin/DXCC.xml" "$bin/ADIFspec.xml" "$data/"
export MONO_IOMAP=all FONTCONFIG_FILE="$here/fonts.conf"
if [ -n "$DISPLAY" ]; then
  exec mono "$bin/projAwardStatistics.exe"
else
  exec xvfb-run -a mono "$bin/projAwardStatistics.exe"
fi
