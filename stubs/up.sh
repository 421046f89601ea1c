#!/usr/bin/env bash
# Sourced by stubs/run.sh and tests/run.sh. Installs what the program needs here, builds it, the
# device stand-in (stubs/DeviceStandIn) and the pty library (stubs/ptyshim.c), starts MariaDB on
# 127.0.0.1 with db/schema.sql and the sample rows of stubs/sample.sql, and the serial line: a
# socat pty pair whose program end is /dev/ttyUSB0 and whose other end the stand-in answers.
set -e
top=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
bin=$top/stubs/bin
need=
for package in mono-complete mariadb-server xvfb xauth socat gcc fonts-nanum; do
  dpkg -s $package >/dev/null 2>&1 || need="$need $package"
done
if [ -n "$need" ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi

dotnet build "$top/src" -nologo -v q
dotnet build "$top/stubs/DeviceStandIn" -nologo -v q -o "$bin"
gcc -shared -fPIC -o "$bin/ptyshim.so" "$top/stubs/ptyshim.c" -ldl
export LD_PRELOAD=$bin/ptyshim.so

mysqladmin ping >/dev/null 2>&1 || service mariadb start >/dev/null
mysql -uroot <<'SQL'
ALTER USER root@localhost IDENTIFIED VIA unix_socket OR mysql_native_password USING PASSWORD('YOUR_DB_PASSWORD');
CREATE USER IF NOT EXISTS root@'127.0.0.1' IDENTIFIED BY 'YOUR_DB_PASSWORD';
GRANT ALL PRIVILEGES ON *.* TO root@'127.0.0.1' WITH GRANT OPTION;
SQL
mysql -uroot < "$top/db/schema.sql"
mysql -uroot < "$top/stubs/sample.sql"

pkill -f 'socat pty,raw,echo=0,link=/dev/ttyUSB0' || true
pkill -f 'DeviceStandIn.exe' || true
rm -f /dev/ttyUSB0 /tmp/ttyDevice
trap 'kill $(jobs -p) 2>/dev/null' EXIT
socat pty,raw,echo=0,link=/dev/ttyUSB0 pty,raw,echo=0,link=/tmp/ttyDevice >/dev/null 2>&1 &
while [ ! -e /dev/ttyUSB0 ] || [ ! -e /tmp/ttyDevice ]; do sleep 0.1; done
# Keeps the program's end open, so socat outlives the program closing its port.
sleep infinity 3<>/dev/ttyUSB0 >/dev/null 2>&1 &
mono "$bin/DeviceStandIn.exe" /tmp/ttyDevice >"$bin/DeviceStandIn.log" 2>&1 &
