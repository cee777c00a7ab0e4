#!/usr/bin/env bash
# Builds and starts the program. The stand-in language files go into the folder that Form1_Load
# reads, stubs/ comes first on PATH (for explorer.exe), and MONO_IOMAP=all makes the program's
# backslash paths work. Without a display the window opens under Xvfb.
set -e
cd "$(dirname "$0")"
dotnet build src -c Release -v q -nologo
lng="${XDG_CONFIG_HOME:-$HOME/.config}/Telratro/JustScan"
mkdir -p "$lng"
cp -n stubs/lng/*.lng "$lng/"
export PATH="$PWD/stubs:$PATH" MONO_IOMAP=all
run="mono src/bin/Release/net48/JustScanConfigTool.exe"
if [ -z "${DISPLAY:-}" ]; then run="xvfb-run -a $run"; fi
exec $run
