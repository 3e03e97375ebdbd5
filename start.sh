#!/usr/bin/env bash
# Starts the program: brings the stand-ins up, builds it, and runs it under Mono from its folder.
set -e
cd "$(dirname "$0")"
bash services.sh
. ./env.sh
dotnet build WindowsApplication1/src/WindowsApplication1.vbproj -nologo -v q
cd WindowsApplication1/src/bin/Debug/net48
exec mono WindowsApplication1.exe
