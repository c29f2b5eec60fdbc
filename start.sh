#!/bin/bash
# Builds the program, starts the SQL Server stand-in on 127.0.0.1:14330 (databases in ./data) and
# starts the program on the current display.
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build 003_part/src/part.vbproj -nologo -v q && dotnet build stubs/SqlServer/SqlServer.csproj -nologo -v q || exit 1
mkdir -p data
mono stubs/SqlServer/bin/Debug/SqlServer.exe 14330 data > data/server.log 2>&1 &
server=$!
trap 'kill $server' EXIT
sleep 2
mono 003_part/src/bin/Debug/幼儿园管理系统.exe
