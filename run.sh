#!/bin/sh
# Builds the program and the stand-ins, makes the database from Fav.sql when there is none,
# starts the stub exchange server, then the program, and stops the server when the program ends.
set -e
cd "$(dirname "$0")"
for p in src/LORNETOR.vbproj stubs/Server/Server.vbproj stubs/Tools/Tools.vbproj; do
    dotnet build $p -v q -nologo
done
out=src/bin/Debug/net48
[ -f $out/data.mdb ] || sqlite3 $out/data.mdb < src/Fav.sql
export MONO_IOMAP=all LANG=zh_CN.UTF-8
mono stubs/Server/bin/Debug/net48/Server.exe 8080 &
server=$!
trap 'kill $server' EXIT
sleep 1
# Mono starts a program's calc.exe and notepad.exe (the stand-ins) from the working folder.
root=$PWD
cd stubs/Tools/bin/Debug/net48
mono "$root/$out/LORNETOR.exe"
