#!/usr/bin/env bash
# Starts the stand-ins of stubs/ (SQL Server on 127.0.0.1:1433 with its data in ./data, the web
# services on 127.0.0.1:8765), then the program under Mono; stops the stand-ins when it closes.
set -uo pipefail
cd "$(dirname "$0")"
dotnet build Admin.sln -v q -nologo || exit 1
mkdir -p data
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll 1433 data > data/sqlserver.log 2>&1 &
sql=$!
dotnet stubs/Services/bin/Debug/net10.0/Services.dll 8765 > data/services.log 2>&1 &
services=$!
trap 'kill $sql $services 2>/dev/null' EXIT
for i in $(seq 1 50); do (echo > /dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 0.2; done
MONO_IOMAP=all mono src/bin/Debug/net48/melralinsolutionschirowriteadmin.exe
