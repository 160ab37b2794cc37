#!/usr/bin/env bash
# Builds, starts the SQL Server stand-in (data kept in ./data between runs) and starts the program.
set -euo pipefail
cd "$(dirname "$0")"
. ./stubs/env.sh

dotnet build src/ZenraLin.vbproj -nologo -v q
start_sqlserver "$PWD/data"
cd src/bin/Debug/net48
MONO_IOMAP=all mono ZenraLin.exe
