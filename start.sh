#!/usr/bin/env bash
# Builds CoreGUI Backport and its stand-ins (stubs/), then starts it in run/ with the update server
# stand-in behind http_proxy and the Windows command stand-ins first on PATH.
set -euo pipefail
top=$(cd "$(dirname "$0")" && pwd)
port=${UPDATE_PORT:-8731}
for p in src stubs/UpdateServer stubs/cguiupd32nt; do dotnet build "$top/$p" -v q -nologo; done
channel=$top/stubs/UpdateServer/site/instadl/ai/cgui/infdev/1.2.4-enterprise-backport
mkdir -p "$channel/x86/B123703" "$channel/cguiupd32nt/latest"
cp "$top/src/bin/Debug/net48/CoreGUIV124EnterpriseB123702Back.exe" "$channel/x86/B123703/CoreGUI.exe"
cp "$top/stubs/cguiupd32nt/bin/Debug/net48/cguiupd32nt.exe" "$channel/cguiupd32nt/latest/cguiupd32nt.exe"
mkdir -p "$top/run"
# GetUpdates starts C:\CGUI\programs\OnlineUpdates\cguiupd32nt.exe: Mono looks for it under /CGUI,
# then runs that name in the working folder; both lead to the downloaded updater.
updater='c:\cgui\programs\onlineupdates\cguiupd32nt.exe'
mkdir -p /CGUI/programs/OnlineUpdates
ln -sf "$top/run/$updater" /CGUI/programs/OnlineUpdates/cguiupd32nt.exe
ln -sf "$updater" "$top/run/C:\CGUI\programs\OnlineUpdates\cguiupd32nt.exe"
mono "$top/stubs/UpdateServer/bin/Debug/net48/UpdateServer.exe" "$top/stubs/UpdateServer/site" "$port" &
server=$!
trap 'kill $server' EXIT
display=()
[ -n "${DISPLAY:-}" ] || display=(xvfb-run -a -s "-screen 0 1280x800x24")
cd "$top/run"
PATH="$top/stubs/bin:$PATH" http_proxy="http://127.0.0.1:$port" MONO_MWF_SCALING=disable "${display[@]}" mono "$top/src/bin/Debug/net48/CoreGUIV124EnterpriseB123702Back.exe"
