#!/usr/bin/env bash
# Stand-in for SQL Server (stubs/): starts MariaDB if it is not running, loads schema.sql (schema
# and seed) afresh, starts the TDS stand-in on localhost (port $1, 1433 by default) if nothing
# listens there yet, and waits until it listens. Run as root; the stand-in logs to /tmp/tds-stand-in.log.
set -e
here=$(cd "$(dirname "$0")" && pwd)
port=${1:-1433}
listening() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }
if ! mysqladmin ping >/dev/null 2>&1; then
  mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
  (mysqld_safe --user=mysql >/dev/null 2>&1 &)
  for _ in $(seq 120); do mysqladmin ping >/dev/null 2>&1 && break; sleep 0.5; done
fi
mysql < "$here/schema.sql"
if ! listening "$port"; then
  stand_in="$here/TdsServer/bin/Debug/net10.0/TdsServer.dll"
  [ -f "$stand_in" ] || dotnet build -nologo -v q "$here/TdsServer" >/dev/null
  nohup dotnet "$stand_in" "$port" >/tmp/tds-stand-in.log 2>&1 &
  for _ in $(seq 120); do listening "$port" && break; sleep 0.5; done
  listening "$port"
fi
