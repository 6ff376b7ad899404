#!/usr/bin/env bash
# Builds everything, starts the SQL Server stand-in on 127.0.0.1:1433 with a new database from
# the schema and the sample data, runs the tests under Xvfb, stops the stand-in and ends with the
# tests' result.
set -e
cd "$(dirname "$0")"
if (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; then
    echo "test.sh: something already listens on 127.0.0.1:1433; stop it first" >&2
    exit 1
fi
DB="$(mktemp -d)/nordedor_QualeNor.db"
dotnet build stubs/SqlServer -v q -nologo
dotnet run --no-build --project stubs/SqlServer -- "$DB" \
    src/Database/nordedor_QualeNor.sql src/Database/sample-data.sql > sqlserver.log 2>&1 &
SERVER=$!
trap 'kill $SERVER 2>/dev/null || true' EXIT
for i in $(seq 1 60); do (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 1; done
export LANG=en_US.UTF-8 MONO_IOMAP=all
xvfb-run -a -s "-screen 0 1920x1080x24" dotnet test tests/MelvoTor.Tests
