#!/bin/bash
# Starts what the program needs when it is not running: a PostgreSQL cluster (data under
# /tmp/braroVio-pg, port 54329), the account and factory databases of CFG_MULTISERVER.INI built
# from db/*.sql, and the SQL Server stand-in on 127.0.0.1:14330.
set -e
cd "$(dirname "$0")/.."
PGBIN=$(ls -d /usr/lib/postgresql/*/bin | sort -V | tail -1)
PGDATA=/tmp/braroVio-pg
PGPORT=54329
as_pg() { if [ "$(id -u)" = 0 ]; then su postgres -s /bin/bash -c "$*"; else bash -c "$*"; fi; }
if ! as_pg "$PGBIN/pg_ctl -D $PGDATA status" >/dev/null 2>&1; then
  if [ ! -f $PGDATA/PG_VERSION ]; then
    mkdir -p $PGDATA
    [ "$(id -u)" = 0 ] && chown postgres $PGDATA
    as_pg "$PGBIN/initdb -D $PGDATA -A trust -U postgres -E UTF8" >/dev/null
  fi
  as_pg "$PGBIN/pg_ctl -D $PGDATA -o '-p $PGPORT -k /tmp -c listen_addresses=127.0.0.1' -l $PGDATA/log -w start" >/dev/null
fi
for db in $(grep -E '^DATABASE_(ACCOUNT|FACTORY)=' src/CFG_MULTISERVER.INI | cut -d= -f2 | tr -d '\r' | sort -u); do
  psql -h 127.0.0.1 -p $PGPORT -U postgres -tAc "select 1 from pg_database where datname='$db'" | grep -q 1 ||
    psql -h 127.0.0.1 -p $PGPORT -U postgres -qc "create database $db"
  for f in db/schema.sql $(ls db/*.sql | grep -v /schema.sql); do psql -h 127.0.0.1 -p $PGPORT -U postgres -d $db -q -v ON_ERROR_STOP=1 -c "set client_min_messages=warning" -f "$f" >/dev/null; done
done
if ! (exec 3<>/dev/tcp/127.0.0.1/14330) 2>/dev/null; then
  dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q >/dev/null
  nohup dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServerStandIn.dll 14330 "Host=127.0.0.1;Port=$PGPORT;Username=postgres" > /tmp/braroVio-sqlserver.log 2>&1 &
  for i in $(seq 1 50); do (exec 3<>/dev/tcp/127.0.0.1/14330) 2>/dev/null && break; sleep 0.2; done
fi
