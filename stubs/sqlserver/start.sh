#!/bin/bash
# Starts what stands in for SQL Server here: PostgreSQL, with the role and database that the
# program's connection setting (src/app.config) names, and the TDS stand-in on 127.0.0.1:1433,
# which applies src/Bimarestan.sql to that database while it has no tables.
set -e
root=$(cd "$(dirname "$0")/../.." && pwd)
conn=$(sed -n 's/.*connectionString="\([^"]*\)".*/\1/p' "$root/src/app.config")
setting() { echo "$conn" | tr ';' '\n' | sed -n "s/^$1=//p"; }
user=$(setting 'User ID') password=$(setting Password) database=$(setting 'Initial Catalog')
pg_ctlcluster 15 main start >/dev/null 2>&1 || pg_ctlcluster 15 main status >/dev/null
psql() { runuser -u postgres -- psql -v ON_ERROR_STOP=1 -tAc "$1"; }
[ -n "$(psql "SELECT 1 FROM pg_roles WHERE rolname = '$user'")" ] ||
  psql "CREATE ROLE \"$user\" LOGIN PASSWORD '$password'" >/dev/null
[ -n "$(psql "SELECT 1 FROM pg_database WHERE datname = '$database'")" ] ||
  psql "CREATE DATABASE \"$database\" OWNER \"$user\"" >/dev/null
(exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && exit 0
dotnet build -c Release -o "$root/stubs/sqlserver/bin/run" "$root/stubs/sqlserver" >/dev/null
nohup dotnet "$root/stubs/sqlserver/bin/run/SqlServerStandIn.dll" 1433 "$root/src/Bimarestan.sql" \
  >/tmp/sqlserver-stand-in.log 2>&1 &
for i in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && exit 0; sleep 0.2; done
echo "the SQL Server stand-in did not start: see /tmp/sqlserver-stand-in.log" >&2; exit 1
