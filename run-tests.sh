#!/usr/bin/env bash
# Builds everything, starts the SQL Server stand-in on a fresh database made from schema.sql,
# and runs the tests under Xvfb. Ends with "N passed, N failed".
set -u
cd "$(dirname "$0")"
dotnet build MountingSequence.sln -v q -nologo || exit 1
data=$(mktemp -d)
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll --port 14330 --data "$data" --init 004_MountingSequence/src/schema.sql > "$data/standin.log" 2>&1 &
standin=$!
trap 'kill $standin 2>/dev/null' EXIT
for i in $(seq 50); do (echo > /dev/tcp/127.0.0.1/14330) 2>/dev/null && break; sleep 0.2; done
cd tests/MountingSequence.Tests/bin/Debug/net48
MONO_IOMAP=all xvfb-run -a mono MountingSequence.Tests.exe "$@"
