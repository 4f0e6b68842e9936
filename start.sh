#!/usr/bin/env bash
# Builds and starts the program under Mono; creates its database from the schema when absent.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/syvatia.vbproj -nologo -v q
cd src/bin/Debug
[ -f syvatiadb.sqlite ] || sqlite3 syvatiadb.sqlite < syvatiadb.sql
mkdir -p fil_img
MONO_IOMAP=all exec mono syvatia.exe
