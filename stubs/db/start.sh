#!/bin/bash
# Stands in for the SQL Server the program talks to: starts Debian's MariaDB on 127.0.0.1 (port DB_PORT,
# default 3306) with a data folder of its own (DB_DIR, default .db/ in the repository, git-ignored),
# creates the database and user of the program's connection string, loads デジそろ/db/schema.sql when the
# database is new, and writes the rows a start and a login need.
#   stubs/db/start.sh [version]   version = KAN_Version1, the built assembly version (or env APP_VERSION)
#   stubs/db/start.sh stop
# The program then needs OLEDB_DATA_SOURCE=127.0.0.1:$DB_PORT.
set -e
root="$(cd "$(dirname "$0")/../.." && pwd)"
dir="${DB_DIR:-$root/.db}"
port="${DB_PORT:-3306}"
sock="$dir/mysqld.sock"
sql() { mariadb --no-defaults --protocol=socket --socket="$sock" -uroot --default-character-set=utf8mb4 "$@"; }

if [ "$1" = stop ]; then
    [ -f "$dir/mysqld.pid" ] && kill "$(cat "$dir/mysqld.pid")" && while [ -e "$sock" ]; do sleep 0.2; done
    exit 0
fi

if ! mariadb-admin --no-defaults --socket="$sock" -uroot ping >/dev/null 2>&1; then
    if [ ! -d "$dir/mysql" ]; then
        mkdir -p "$dir"
        mariadb-install-db --no-defaults --datadir="$dir" --user="$(id -un)" --auth-root-authentication-method=normal \
            --skip-test-db >"$dir/install.log" 2>&1
    fi
    mariadbd --no-defaults --datadir="$dir" --socket="$sock" --pid-file="$dir/mysqld.pid" --port="$port" \
        --bind-address=127.0.0.1 --skip-name-resolve --user="$(id -un)" --character-set-server=utf8mb4 \
        --collation-server=utf8mb4_general_ci --log-error="$dir/mysqld.log" </dev/null >/dev/null 2>&1 &
    for i in $(seq 60); do
        mariadb-admin --no-defaults --socket="$sock" -uroot ping >/dev/null 2>&1 && break
        [ "$i" = 60 ] && { echo "MariaDB did not start, see $dir/mysqld.log" >&2; exit 1; }
        sleep 0.5
    done
fi

if [ -z "$(sql -N -e "SHOW DATABASES LIKE 'DigiSoro'")" ]; then
    sql -e "CREATE DATABASE DigiSoro CHARACTER SET utf8mb4"
    sql DigiSoro <"$root/デジそろ/db/schema.sql"
fi
sql DigiSoro <<EOF
CREATE USER IF NOT EXISTS 'DigiSoro'@'%' IDENTIFIED BY '<password>';
GRANT ALL ON DigiSoro.* TO 'DigiSoro'@'%';
SET sql_mode = 'MSSQL';
DELETE FROM [管理ﾌｧｲﾙ] WHERE KAN_No = 1;
INSERT INTO [管理ﾌｧｲﾙ] (KAN_No, KAN_Version1, KAN_Maintenance) VALUES (1, '${1:-${APP_VERSION:-1.0.0.0}}', '');
INSERT IGNORE INTO [ｽｸｰﾙﾏｽﾀｰ] VALUES ('S001', 'H001', N'テスト教室', 'spass');
INSERT IGNORE INTO [ﾕｰｻﾞｰﾏｽﾀｰ] VALUES ('H001', 'S001', 'u001', 'upass', N'テスト生徒', '2015/05/10', 0, 1);
EOF
echo "MariaDB for DigiSoro on 127.0.0.1:$port (data in $dir): classroom S001 / spass, student u001 / upass."
echo "Run the program with OLEDB_DATA_SOURCE=127.0.0.1:$port; stop the server with: $0 stop"
