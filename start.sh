#!/usr/bin/env bash
# Starts the program: builds if needed, starts the SQL Server stand-in on data/ (loading Database/ into it
# when new) and the licence-service stand-in, then the main application under Mono.
cd "$(dirname "$0")"
export MONO_IOMAP=all
[ -f 000_main/src/bin/Debug/main.exe ] || dotnet build Almas.sln -nologo -v q || exit 1
[ -f stubs/SqlServer/bin/Release/net10.0/SqlServer.dll ] || dotnet build stubs/SqlServer/SqlServer.csproj -c Release -nologo -v q || exit 1
mkdir -p data
dotnet stubs/SqlServer/bin/Release/net10.0/SqlServer.dll 14330 "$(pwd)/data" --init "$(pwd)/Database" > data/sqlserver.log 2>&1 &
sql=$!
mono stubs/RegistryService/bin/Debug/RegistryService.exe 14331 > data/registryservice.log 2>&1 &
reg=$!
trap 'kill $sql $reg 2>/dev/null' EXIT
for i in $(seq 1 120); do grep -q ready data/sqlserver.log && break; sleep 1; done
cd 000_main/src/bin/Debug && mono main.exe
