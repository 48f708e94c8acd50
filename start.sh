#!/usr/bin/env bash
# Starts BrabeDex: builds it, starts the SQL Server stand-in on 127.0.0.1:1433 when nothing listens
# there yet (database file BriraVex14.db here, or $BRABEDEX_DB), then runs the program with Mono.
set -e
cd "$(dirname "$0")"
dotnet build -nologo -v q src/BrabeDex.vbproj > /dev/null
dotnet build -nologo -v q stubs/SqlServer/SqlServer.vbproj > /dev/null
if ! (exec 3<> /dev/tcp/127.0.0.1/1433) 2> /dev/null; then
  nohup mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe "${BRABEDEX_DB:-$PWD/BriraVex14.db}" 1433 > sqlserver.log 2>&1 &
  for i in $(seq 50); do (exec 3<> /dev/tcp/127.0.0.1/1433) 2> /dev/null && break; sleep 0.2; done
fi
export MONO_IOMAP=all
exec mono src/bin/Debug/net48/BrabeDex.exe "$@"
