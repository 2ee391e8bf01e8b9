#!/usr/bin/env bash
# Brings up what the module talks to here: PostgreSQL, the host's databases (garcon for the start program,
# garcon_test for the tests) and the SQL Server stand-in on 127.0.0.1 (port EXTGARCON_TDS_PORT, default 14330).
set -e
here=$(cd "$(dirname "$0")" && pwd)
port=${EXTGARCON_TDS_PORT:-14330}
pg_ctlcluster 15 main status >/dev/null 2>&1 || pg_ctlcluster 15 main start
psql_admin() { (cd / && su postgres -c "psql -qtAc \"$1\""); }
[ "$(psql_admin "SELECT 1 FROM pg_roles WHERE rolname = 'garcon'")" = 1 ] || psql_admin "CREATE ROLE garcon LOGIN PASSWORD 'garcon'"
for db in garcon garcon_test; do
  [ "$(psql_admin "SELECT 1 FROM pg_database WHERE datname = '$db'")" = 1 ] || psql_admin "CREATE DATABASE $db OWNER garcon"
  PGPASSWORD=garcon PGOPTIONS="-c client_min_messages=warning" psql -h 127.0.0.1 -U garcon -d "$db" -q -v ON_ERROR_STOP=1 -f "$here/SqlServer/host.sql" >/dev/null
done
if ! (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null; then
  dotnet build -v q -nologo -c Release "$here/SqlServer" -o "$here/../out/sqlserver" >/dev/null
  nohup dotnet "$here/../out/sqlserver/SqlServer.dll" >/tmp/extgarcon-sqlserver.log 2>&1 &
  for _ in $(seq 50); do (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null && break; sleep 0.2; done
fi
