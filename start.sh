#!/usr/bin/env bash
# Starts RetailPOS under Mono (set DISPLAY to an X display first): builds the program and the SQL Server
# stand-in, starts the stand-in on 127.0.0.1:14330 (the port in src/App.config) with the database in data/,
# then the program. Sign in as admin / admin.
set -e
cd "$(dirname "$0")"
dotnet build stubs/SqlServer/SqlServer.vbproj -v q -nologo
dotnet build src/RetailPOS.vbproj -v q -nologo
mkdir -p data
mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe 14330 data/RetailPOS.db src/Database/RetailPOS_DB.sql &
server=$!
trap 'kill $server 2>/dev/null' EXIT
sleep 2
cd src/bin/Debug/net48
mkdir -p "PDF Reports"
MONO_IOMAP=all mono RetailPOS.exe
