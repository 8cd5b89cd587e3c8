#!/usr/bin/env bash
# Stand-in for installing the Tallarex database on SQL Server (027_DBInstaller's CustomInstaller,
# run by installutil): makes the SQLite database FILE from 027_DBInstaller/src/dbinstall.sql with
# Debian's sqlite3. The script is split the installer's way: each line that holds only "GO" becomes
# ";", a line of its own, so a "--" comment cannot swallow the separator.
# Usage: stubs/tallarex-db.sh FILE   (FILE must not exist yet, as CREATE DATABASE needs a new name)
set -eu
[ $# -eq 1 ] || { echo "usage: $0 FILE" >&2; exit 2; }
file=$1
script="$(dirname "$0")/../027_DBInstaller/src/dbinstall.sql"
[ ! -e "$file" ] || { echo "$0: $file already exists" >&2; exit 1; }
sed -e 's/^[[:space:]]*GO[[:space:]]*$/;/' "$script" | sqlite3 -bail "$file" || { rm -f "$file"; exit 1; }
