#!/usr/bin/env bash
# Starts the SQL Server stand-in with the schema and the sample data (unless it is already
# listening on 127.0.0.1:1433), builds the program and starts it under Mono.
set -e
cd "$(dirname "$0")"
if ! (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; then
    dotnet build stubs/SqlServer -v q -nologo
    nohup dotnet run --no-build --project stubs/SqlServer -- nordedor_QualeNor.db \
        src/Database/nordedor_QualeNor.sql src/Database/sample-data.sql > sqlserver.log 2>&1 &
    for i in $(seq 1 60); do (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 1; done
fi
dotnet build src/MelvoTor.vbproj -v q -nologo
export LANG=en_US.UTF-8 MONO_IOMAP=all
if [ -n "$DISPLAY" ]; then
    mono src/bin/Debug/net48/MelvoTor.exe
else
    xvfb-run -a -s "-screen 0 1920x1080x24" mono src/bin/Debug/net48/MelvoTor.exe
fi
