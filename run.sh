#!/bin/sh
# Builds the program, makes its database from Fav.sql when there is none, and starts it.
set -e
cd "$(dirname "$0")"
dotnet build src/LORNETOR.vbproj -v q -nologo
out=src/bin/Debug/net48
[ -f $out/data.mdb ] || sqlite3 $out/data.mdb < src/Fav.sql
export MONO_IOMAP=all LANG=zh_CN.UTF-8
mono $out/LORNETOR.exe
