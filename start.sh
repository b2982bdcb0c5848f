#!/usr/bin/env bash
# Builds and starts the program: the SQL Server stand-in first (where nothing listens on port
# 1433 yet) on the database file $CASEPAPER_DB (default ~/casepaper.db), then casepaper.exe under Mono.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q
dotnet build src/casepaper.vbproj -nologo -v q
if ! (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; then
    nohup dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll "${CASEPAPER_DB:-$HOME/casepaper.db}" >/dev/null 2>&1 &
    until (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; do sleep 0.2; done
fi
cd src/bin/Debug
MONO_IOMAP=all exec mono casepaper.exe
