#!/usr/bin/env bash
# Builds and starts ContactNet: starts the SQL Server stand-in first when nothing listens on its port
# (database file ContactNet.db beside this script, made from src/Database/ContactNet.sql when missing),
# and a virtual display when none is set. Stops what it started when the program ends.
set -u
cd "$(dirname "$0")"
. ./services.sh
dotnet build src/App.vbproj -v q -nologo || exit 1
start_services "$PWD/ContactNet.db" /dev/stdout
cd src/bin/Debug/net48 && mono ContactNet.exe
