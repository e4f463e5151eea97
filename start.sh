#!/bin/sh
# Starts SolbeLor under Mono: builds it when it is not built yet, and creates its SQLite database
# from config/schema.sql when there is none. The three DSNs of config/odbc.ini name that file.
set -e
cd "$(dirname "$0")"
[ -f SolbeLor/src/bin/Debug/net48/SolbeLor.exe ] || dotnet build SolbeLor.sln
cd SolbeLor/src/bin/Debug/net48
[ -f zalsalio.db ] || sqlite3 zalsalio.db < config/schema.sql
ODBCINI="$PWD/config/odbc.ini" MONO_IOMAP=all exec mono SolbeLor.exe "$@"
