#!/usr/bin/env bash
# Stands in for SQL Server: starts PostgreSQL if it is not running, creates the Eco5_Record
# database from 002_RecordImport/src/Eco5_Record.sql when it is missing, creates database $2 (if
# given) afresh from the same file, then starts the TDS stand-in in the background on 127.0.0.1
# (port $1, default 1433). Run as root.
set -eu
here=$(cd "$(dirname "$0")" && pwd)
port=${1:-1433}
user=$(id -un)
pg_lsclusters -h | grep -q ' online ' || pg_ctlcluster 15 main start
for i in $(seq 30); do pg_isready -q && break; sleep 1; done
psql_pg() { su postgres -c "psql -v ON_ERROR_STOP=1 -q $*"; }
[ "$(su postgres -c "psql -tAc \"SELECT 1 FROM pg_roles WHERE rolname = '$user'\"")" = 1 ] || psql_pg -c "'CREATE ROLE \"$user\" LOGIN'"
create_db() {
  su postgres -c "createdb -O '$user' '$1'"
  psql_pg -d "'$1'" -f "'$here/tsql.sql'"
  psql -v ON_ERROR_STOP=1 -q -h /var/run/postgresql -d "$1" -f "$here/../../002_RecordImport/src/Eco5_Record.sql"
}
[ "$(su postgres -c "psql -tAc \"SELECT 1 FROM pg_database WHERE datname = 'Eco5_Record'\"")" = 1 ] || create_db Eco5_Record
if [ -n "${2:-}" ]; then su postgres -c "dropdb --if-exists --force '$2'"; create_db "$2"; fi
if ! (exec 3<>/dev/tcp/127.0.0.1/$port) 2>/dev/null; then
  dotnet build -nologo -v q "$here/SqlServer.vbproj" >/dev/null
  nohup dotnet "$here/bin/Debug/net10.0/SqlServer.dll" "$port" >/tmp/sqlserver-standin.log 2>&1 &
  for i in $(seq 30); do (exec 3<>/dev/tcp/127.0.0.1/$port) 2>/dev/null && break; sleep 1; done
fi
echo "SQL Server stand-in on 127.0.0.1:$port (database Eco5_Record${2:+ and $2} in PostgreSQL)"
