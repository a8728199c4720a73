#!/usr/bin/env bash
# Starts what the library talks to on this machine; a service already listening is left as it is.
#   MariaDB on 127.0.0.1:3306 (database iformdb, user iform_user, schema src/Database/iformdb.sql)
#   stubs/SqlServer on 127.0.0.1:1433 (Clinical, FormViewer, iform_data from src/Database)
#   stubs/WebServices on 127.0.0.1:8888 (report server and geocoding, reached as the web proxy)
# and links the U: drive's template folder to src/. State lives in $CREATEPDFFORM_STATE.
set -euo pipefail
root=$(cd "$(dirname "$0")/.." && pwd)
state=${CREATEPDFFORM_STATE:-/tmp/createpdfform}
mkdir -p "$state"
cd "$root"

listening() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }
wait_for() {
  for _ in $(seq 1 60); do listening "$1" && return 0; sleep 1; done
  echo "nothing listens on port $1; see $state/*.log" >&2; return 1
}

if ! listening 3306; then
  if [ ! -d "$state/mariadb/mysql" ]; then
    mariadb-install-db --user=root --datadir="$state/mariadb" --auth-root-authentication-method=normal > "$state/mariadb-install.log"
  fi
  mariadbd --user=root --datadir="$state/mariadb" --socket="$state/mariadb.sock" \
    --bind-address=127.0.0.1 --port=3306 --skip-name-resolve > "$state/mariadb.log" 2>&1 < /dev/null &
  wait_for 3306
fi
if ! mariadb -uroot -h127.0.0.1 -e "USE iformdb" 2>/dev/null; then
  mariadb -uroot -h127.0.0.1 <<SQL
CREATE DATABASE iformdb;
CREATE USER IF NOT EXISTS 'iform_user'@'%' IDENTIFIED BY '<iform-db-password>';
GRANT ALL ON iformdb.* TO 'iform_user'@'%';
SQL
  mariadb -uroot -h127.0.0.1 iformdb < "$root/src/Database/iformdb.sql"
fi

stubs="$root/stubs"
if [ ! -f "$stubs/SqlServer/bin/Debug/net48/SqlServer.exe" ] || [ ! -f "$stubs/WebServices/bin/Debug/net48/WebServices.exe" ]; then
  dotnet build "$stubs/SqlServer/SqlServer.vbproj" -nologo -v q > "$state/build-stubs.log"
  dotnet build "$stubs/WebServices/WebServices.vbproj" -nologo -v q >> "$state/build-stubs.log"
fi
if ! listening 1433; then
  nohup mono "$stubs/SqlServer/bin/Debug/net48/SqlServer.exe" 1433 "$state/sqlserver" \
    Clinical=src/Database/Clinical.sql FormViewer=src/Database/FormViewer.sql iform_data=src/Database/iform_data.sql \
    > "$state/sqlserver.log" 2>&1 < /dev/null &
  wait_for 1433
fi
if ! listening 8888; then
  nohup mono "$stubs/WebServices/bin/Debug/net48/WebServices.exe" 8888 > "$state/webservices.log" 2>&1 < /dev/null &
  wait_for 8888
fi

mkdir -p "/mnt/u/Shared Applications/CreatePdfForm"
ln -sfn "$root/src" "/mnt/u/Shared Applications/CreatePdfForm/CreatePdfForm"
echo "services ready: MariaDB 3306, SQL Server stand-in 1433, web stand-in 8888"
