#!/bin/sh
# Stand-in step for the Access files: an .mdb file here is an SQLite file (stubs/OleDb.vb), so
# chung.mdb and mau.mdb are made from their .sql with sqlite3 when missing.
# Usage: taodulieu.sh [data folder]   (default: the repository's tkt19/)
cd "${1:-$(dirname "$0")/../tkt19}/chung" || exit 1
for f in chung mau; do
  [ -f $f.mdb ] || sqlite3 $f.mdb < $f.sql || exit 1
done
