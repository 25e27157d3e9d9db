#!/bin/bash
# Starts the program as its users run it: the SQL Server stand-in, then the program under Mono.
set -e
cd "$(dirname "$0")"
bash stubs/SqlServer/start.sh
dotnet build 001_part/src/part.vbproj --nologo -v q -clp:ErrorsOnly
export PATH=$PWD/stubs/bin:$PATH MONO_IOMAP=all
cd 001_part/src/bin/Debug/net48
if [ -n "$DISPLAY" ]; then exec mono 房产中介管理系统.exe; else exec xvfb-run -a -s "-screen 0 1280x1024x24" mono 房产中介管理系统.exe; fi
