#!/usr/bin/env bash
# Starts VelbeNo under Mono with the update-server stand-in (stubs/UpdateServer) as its HTTP proxy,
# from the program's folder and with the C:/Temp folder that DownloadFile wants under MONO_IOMAP,
# and stops the stand-in when the program ends. UPDATE_PORT sets the stand-in's port.
set -e
root="$(cd "$(dirname "$0")/.." && pwd)"
port="${UPDATE_PORT:-8642}"
dotnet build "$root/VelbeNo.sln" -v q -nologo
mono "$root/stubs/UpdateServer/bin/Debug/net48/UpdateServer.exe" "$port" "$root/stubs/UpdateServer/version.txt" &
server=$!
trap 'kill $server' EXIT
cd "$root/src/bin/Debug/net48"
mkdir -p C:/Temp
MONO_IOMAP=all http_proxy="http://127.0.0.1:$port" mono VelbeNo.exe
