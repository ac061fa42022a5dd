#!/usr/bin/env bash
# Builds the program, makes the database files from src/上慶客戶.sql where they are missing, in
# data/ of the checkout, and starts the program there under Mono.
set -e
here=$(cd "$(dirname "$0")" && pwd)
dotnet build "$here/src" -c Release -v q -nologo
mkdir -p "$here/data"
cd "$here/data"
for db in C/便當/上慶客戶.mdb C/talreto/美蘭備份.mdb D/talreto/美蘭備份.mdb; do
  if [ ! -f "$db" ]; then
    mkdir -p "$(dirname "$db")"
    sqlite3 "$db" < "$here/src/上慶客戶.sql"
  fi
done
export FONTCONFIG_FILE="$here/fonts.conf"
exec mono "$here/src/bin/Release/net48/WindowsApplication222.exe"
