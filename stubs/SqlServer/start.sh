#!/bin/bash
# Stand-in for SQL Server: starts a private PostgreSQL cluster on 127.0.0.1 and then the SQL Server
# stand-in (SQL Server Browser on UDP 127.0.0.1:1434, TDS on 127.0.0.1:1433) in the background, and
# leaves both running; does nothing for what already runs. The cluster and the logs are kept in
# /tmp/sqlserver-<hash of this folder> (printed), so that each clone has its own database.
set -e
here=$(cd "$(dirname "$0")" && pwd)
pgbin=${PGBIN:-/usr/lib/postgresql/15/bin}
export PGBIN=$pgbin PGHOST=127.0.0.1 PGPORT=${PGPORT:-15432} PGUSER=postgres
state=/tmp/sqlserver-$(echo -n "$here" | md5sum | cut -c1-8)
echo "SQL Server stand-in: data and logs in $state"
cd /
mkdir -p "$state"
if [ "$(id -u)" = 0 ]; then as_pg() { su postgres -s /bin/sh -c "$1"; }; else as_pg() { sh -c "$1"; }; fi
if ! "$pgbin/pg_isready" -q; then
  [ "$(id -u)" = 0 ] && chown postgres "$state"
  [ -f "$state/pg/PG_VERSION" ] || as_pg "'$pgbin/initdb' -D '$state/pg' -U postgres --auth=trust -E UTF8 --locale=C" > "$state/initdb.log"
  as_pg "'$pgbin/pg_ctl' -D '$state/pg' -l '$state/postgres.log' -w -o \"-c listen_addresses=127.0.0.1 -p $PGPORT -c unix_socket_directories=''\" start" > /dev/null
fi
if ! (exec 3<> /dev/tcp/127.0.0.1/1433) 2> /dev/null; then
  dll=$here/bin/out/SqlServer.dll
  if [ ! -f "$dll" ] || [ -n "$(find "$here" -maxdepth 1 \( -name '*.cs' -o -name '*.csproj' \) -newer "$dll")" ]; then
    dotnet build "$here/SqlServer.csproj" -c Release -o "$here/bin/out" --nologo > "$state/build.log" 2>&1 || { cat "$state/build.log"; exit 1; }
  fi
  nohup dotnet "$dll" >> "$state/sqlserver.log" 2>&1 &
  for i in $(seq 120); do (exec 3<> /dev/tcp/127.0.0.1/1433) 2> /dev/null && exit 0; sleep 0.5; done
  echo "SQL Server stand-in did not start; see $state/sqlserver.log" >&2; exit 1
fi
