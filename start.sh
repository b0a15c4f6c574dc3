#!/bin/bash
# Starts the program under Mono: builds it, starts the database stand-in on 127.0.0.1:1433 when
# nothing listens there yet (database file CD.db beside this script, made from
# src/Database/CD.sql when new), then runs ZenveNo.exe on the current X display.
set -e
cd "$(dirname "$0")"
dotnet build src/ZenveNo.vbproj
dotnet build stubs/SqlServer
if ! (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; then
    dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll 1433 "$PWD/CD.db" "$PWD/src/Database/CD.sql" &
    until (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; do sleep 0.5; done
fi
cd src/bin/Debug/net48
MONO_IOMAP=all LANG=zh_TW.UTF-8 exec mono ZenveNo.exe
