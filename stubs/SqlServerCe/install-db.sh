#!/bin/sh
# Install step for the stand-in database: creates the empty CalvaTor database the programs open
# (C:\CalvaTor\db\CalvaTor.sdf, that is $SQLCE_DRIVE_C/CalvaTor/db/CalvaTor.sdf, default $HOME/C).
# Usage: SQLCE_DRIVE_C=/some/folder stubs/SqlServerCe/install-db.sh [path/to/FenveNor.exe]
# It seeds SettingsMain with one row (FenveNor only runs on a database it can read a setting
# from), runs FenveNor to build every table, then empties SettingsMain so that the main
# program's first run is a real first run. Needs sqlite3, mono, xvfb-run; FenveNor built first.
set -e
here=$(cd "$(dirname "$0")" && pwd)
drive=${SQLCE_DRIVE_C:-$HOME/C}
exe=${1:-$here/../../001_FenveNor/src/bin/Debug/net48/FenveNor.exe}
db=$drive/CalvaTor/db/CalvaTor.sdf
mkdir -p "$drive/CalvaTor/db" "$drive/CalvaTor/logs"
rm -f "$db"
sqlite3 "$db" "CREATE TABLE SettingsMain (ID INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL); INSERT INTO SettingsMain DEFAULT VALUES;"
SQLCE_DRIVE_C=$drive MONO_IOMAP=all xvfb-run -a mono "$exe"
sqlite3 "$db" "DELETE FROM SettingsMain; DELETE FROM sqlite_sequence WHERE name='SettingsMain';"
echo "$db"
