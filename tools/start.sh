#!/bin/bash
# Starts the program (the example host) on a local database that it prepares with tools/db.sh.
set -e
cd "$(dirname "$0")/.."
dotnet build example/Example.vbproj -v q -nologo
tools/db.sh >/dev/null
MONO_IOMAP=all exec mono example/bin/Debug/net48/Esempio.exe
