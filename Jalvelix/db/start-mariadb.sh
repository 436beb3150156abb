#!/usr/bin/env bash
# Starts a MariaDB server of its own on 127.0.0.1:3306 (the port the code fixes in its connection
# strings) and loads the schema of this folder: company.sql into a fresh company database
# (<year>_<name>, the one DBConnStr / Prg_Database name), jalvelix_system.sql into jalvelix_system,
# and company.sql + vendor.sql into the database that the vendor connection string (app.config)
# points at. Creates the account that the settings name.
# If a server already answers on 127.0.0.1:3306 with the schema loaded, it is reused
# (--reload loads the schema afresh into the server this script started).
# The server is left running in the background; stop it with: kill "$(cat "$JALVELIX_DB_DIR/mariadb.pid")"
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)

dir=${JALVELIX_DB_DIR:-/tmp/jalvelix-mariadb}
company=${JALVELIX_DB:-2019_demo_web}
vendor=${JALVELIX_VENDOR_DB:-jalvelix_vendor}
user=${JALVELIX_DB_USER:-appuser}
pass=${JALVELIX_DB_PASSWORD:-jalvelix}
sock=$dir/mariadb.sock
tcp=(mariadb --protocol=tcp -h127.0.0.1 -P3306 -u"$user" -p"$pass")

if [ "${1:-}" != --reload ] && "${tcp[@]}" -N -e "SELECT Firma_ID FROM \`$company\`.firma WHERE Firma_ID=1; SELECT 1 FROM jalvelix_system.prg_memo LIMIT 1; SELECT 1 FROM \`$vendor\`.mat_evd_zalsatec LIMIT 1;" >/dev/null 2>&1; then
    echo "MariaDB on 127.0.0.1:3306 already holds the schema ($company, jalvelix_system, $vendor)"
    exit 0
fi

mkdir -p "$dir"
if ! [ -S "$sock" ] || ! mariadb --socket="$sock" -uroot -e "SELECT 1" >/dev/null 2>&1; then
    if (exec 3<>/dev/tcp/127.0.0.1/3306) 2>/dev/null; then
        echo "start-mariadb: another server answers on 127.0.0.1:3306 without the schema or the account $user" >&2
        exit 1
    fi
    if ! [ -d "$dir/data/mysql" ]; then
        mariadb-install-db --no-defaults --user="$(id -un)" --datadir="$dir/data" \
            --auth-root-authentication-method=socket --skip-test-db >"$dir/install.log" 2>&1
    fi
    # lower_case_table_names=1: the code writes Firma, ART, Fin_Stav ... for firma, art, fin_stav.
    # sql_mode without STRICT_TRANS_TABLES / ONLY_FULL_GROUP_BY: the code expects MySQL 5 leniency.
    # utf8 stays utf8mb3 (old_mode UTF8_IS_UTF8MB3, the 10.11 default), the tables' character set.
    # sql_errlog writes every statement that fails to $dir/data/sql_errors.log.
    setsid mariadbd --no-defaults --user="$(id -un)" --datadir="$dir/data" --socket="$sock" \
        --pid-file="$dir/mariadb.pid" --log-error="$dir/mariadb.err" \
        --bind-address=127.0.0.1 --port=3306 --skip-name-resolve \
        --lower-case-table-names=1 --sql-mode=NO_ENGINE_SUBSTITUTION --innodb-strict-mode=OFF \
        --old-mode=UTF8_IS_UTF8MB3 --character-set-server=utf8 --collation-server=utf8_general_ci \
        --max-allowed-packet=64M --log-bin-trust-function-creators=1 \
        --plugin-load-add=sql_errlog --sql-error-log-filename=sql_errors.log \
        </dev/null >/dev/null 2>&1 &
    for _ in $(seq 1 60); do
        if [ -S "$sock" ] && mariadb --socket="$sock" -uroot -e "SELECT 1" >/dev/null 2>&1; then break; fi
        sleep 0.5
    done
    if ! mariadb --socket="$sock" -uroot -e "SELECT 1" >/dev/null 2>&1; then
        echo "start-mariadb: the server did not start; see $dir/mariadb.err" >&2
        tail -n 20 "$dir/mariadb.err" >&2 || true
        exit 1
    fi
fi

root=(mariadb --socket="$sock" -uroot)
"${root[@]}" <<SQL
CREATE USER IF NOT EXISTS '$user'@'%' IDENTIFIED BY '$pass';
CREATE USER IF NOT EXISTS '$user'@'localhost' IDENTIFIED BY '$pass';
GRANT ALL PRIVILEGES ON *.* TO '$user'@'%' WITH GRANT OPTION;
GRANT ALL PRIVILEGES ON *.* TO '$user'@'localhost' WITH GRANT OPTION;
DROP DATABASE IF EXISTS \`$company\`;
DROP DATABASE IF EXISTS jalvelix_system;
DROP DATABASE IF EXISTS \`$vendor\`;
CREATE DATABASE \`$company\` CHARACTER SET utf8;
CREATE DATABASE jalvelix_system CHARACTER SET utf8;
CREATE DATABASE \`$vendor\` CHARACTER SET utf8;
SQL
"${root[@]}" "$company" <"$here/company.sql"
"${root[@]}" jalvelix_system <"$here/jalvelix_system.sql"
"${root[@]}" "$vendor" <"$here/company.sql"
"${root[@]}" "$vendor" <"$here/vendor.sql"
echo "MariaDB on 127.0.0.1:3306 (data in $dir): schema loaded into $company, jalvelix_system, $vendor"
