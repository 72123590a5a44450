#!/usr/bin/env bash
# Starts the SQL Server stand-in (data kept in ./data, made from schema.sql the first time),
# then the program under Mono. Build first with: dotnet build MountingSequence.sln
set -u
cd "$(dirname "$0")"
mkdir -p data
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll --port 14330 --data data --init 004_MountingSequence/src/schema.sql > data/standin.log 2>&1 &
standin=$!
trap 'kill $standin 2>/dev/null' EXIT
for i in $(seq 50); do (echo > /dev/tcp/127.0.0.1/14330) 2>/dev/null && break; sleep 0.2; done
# Mono's SerialPort sets RTS on Open, which the relay's pseudo-terminal refuses: map that call to a no-op.
sed 's|^\(\s*\)<dllmap dll="MonoPosixHelper"|\1<dllmap dll="MonoPosixHelper"><dllentry dll="libc.so.6" name="set_signal" target="abs"/></dllmap>\n&|' /etc/mono/config > data/mono.config
cd 004_MountingSequence/src/bin/Debug/net48
MONO_CONFIG=../../../../../data/mono.config MONO_IOMAP=all mono Mounting_Sequence.exe
