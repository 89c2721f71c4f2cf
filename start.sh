#!/usr/bin/env bash
# Starts RetailPOS under Mono: builds it, then runs it (set DISPLAY to an X display first).
set -e
cd "$(dirname "$0")"
dotnet build src/RetailPOS.vbproj -v q -nologo
export MONO_IOMAP=all
cd src/bin/Debug/net48
exec mono RetailPOS.exe
