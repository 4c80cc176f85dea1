#!/usr/bin/env bash
# Stand-in for the restaurant's local MySQL server and the online MySQL server: two MariaDB
# servers, reached on 127.0.0.1:3306 (app_db, evrevo_evrevo, queromais) and 127.0.0.1:40005
# (queromais). Creates the program's accounts, loads src/sql/*.sql and seeds a fresh install.
# Each MariaDB listens on port+10000 (13306, 50005); the program's ports are served by
# collation_proxy.py, which lets MySql.Data connect to MariaDB 10.11 (see that file).
# Idempotent: servers and relays already running are reused.
#   stubs/db/start.sh           start (or reuse) both servers
#   stubs/db/start.sh --stop    stop the servers and relays this script started (by pid file)
#   stubs/db/start.sh --reset   stop them, wipe their data folders, start afresh
set -euo pipefail

HERE=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
REPO=$(cd "$HERE/../.." && pwd)
RUN_DIR=${EVREVO_RUN:-/tmp/evrevo-run}/mysql
ONLINE_SQL=$REPO/src/sql/online.sql
LOCAL_SQL=$REPO/src/sql/local.sql
SEED_SQL=$HERE/seed.sql

# Passwords exactly as the program names them (mod_nova_conexao.vb, frm_abertura.Consultar_Aceitar.vb).
APP_PW='<password>'
DB_USER_PW='YOUR_DB_PASSWORD'
ROOT_PW_3306='<password>'
ROOT_PW_40005='YOUR_LOCAL_DB_PASSWORD'
HOST_NAMES="db.example www.pedidos-online.example pedidos-online.example push.example mail.delivery-mail.example ftp.evrevo.example"

export PATH="$PATH:/usr/sbin:/sbin"

die() { echo "start.sh: $*" >&2; exit 1; }

find_bin() { local b; for b in "$@"; do command -v "$b" 2>/dev/null && return 0; done; return 1; }

wait_dpkg() {
    while fuser /var/lib/dpkg/lock-frontend >/dev/null 2>&1 || fuser /var/lib/dpkg/lock >/dev/null 2>&1; do
        sleep 5
    done
}

install_mariadb() {
    if find_bin mariadbd mysqld >/dev/null && find_bin mariadb mysql >/dev/null \
        && find_bin mariadb-install-db mysql_install_db >/dev/null; then
        return 0
    fi
    echo "start.sh: installing mariadb-server with apt-get"
    wait_dpkg
    DEBIAN_FRONTEND=noninteractive apt-get update -q
    wait_dpkg
    DEBIAN_FRONTEND=noninteractive apt-get install -y -q --no-install-recommends mariadb-server mariadb-client
    find_bin mariadbd mysqld >/dev/null || die "mariadbd still missing after apt-get install"
}

add_hosts() {
    local missing="" n
    for n in $HOST_NAMES; do
        if ! awk -v n="$n" '$1 == "127.0.0.1" { for (i = 2; i <= NF; i++) if ($i == n) f = 1 } END { exit !f }' /etc/hosts; then
            missing="$missing $n"
        fi
    done
    if [ -n "$missing" ]; then
        echo "127.0.0.1$missing" >> /etc/hosts || die "cannot write /etc/hosts"
    fi
}

# Per-port settings. PORT is the port the program uses; MariaDB itself listens on PORT+10000.
root_pw() { if [ "$1" = 3306 ]; then echo "$ROOT_PW_3306"; else echo "$ROOT_PW_40005"; fi; }
backend_of() { echo $(($1 + 10000)); }
sock_of() { echo "$RUN_DIR/$1/mysqld.sock"; }

ping_port() { "$ADMIN" --no-defaults --protocol=tcp -h 127.0.0.1 -P "$1" --connect-timeout=2 ping >/dev/null 2>&1; }

# Sets ROOT_ARGS[$port] to client arguments that log in as root to MariaDB, or returns 1.
declare -A ROOT_ARGS
find_root_login() {
    local port=$1 sock pw backend
    sock=$(sock_of "$port"); pw=$(root_pw "$port"); backend=$(backend_of "$port")
    if [ -S "$sock" ] && "$CLIENT" --no-defaults -uroot --socket="$sock" -e 'SELECT 1' >/dev/null 2>&1; then
        ROOT_ARGS[$port]="-uroot --socket=$sock"; return 0
    fi
    if "$CLIENT" --no-defaults --protocol=tcp -h 127.0.0.1 -P "$backend" -uroot -p"$pw" -e 'SELECT 1' >/dev/null 2>&1; then
        ROOT_ARGS[$port]="-uroot --protocol=tcp -h 127.0.0.1 -P $backend -p$pw"; return 0
    fi
    return 1
}

# True when root logs in through the relay on PORT (so whatever answers there is ours).
relay_works() {
    "$CLIENT" --no-defaults --protocol=tcp -h 127.0.0.1 -P "$1" -uroot -p"$(root_pw "$1")" \
        --connect-timeout=2 -e 'SELECT 1' >/dev/null 2>&1
}

sql() { # sql PORT [client args...] < statements
    local port=$1; shift
    # shellcheck disable=SC2086
    "$CLIENT" --no-defaults ${ROOT_ARGS[$port]} --batch --skip-column-names "$@"
}

alive() { [ -f "$1" ] && kill -0 "$(cat "$1")" 2>/dev/null; }

start_mariadb() {
    local port=$1 dir data sock log pid backend i
    dir=$RUN_DIR/$port; data=$dir/data; sock=$(sock_of "$port"); log=$dir/mariadb.log; pid=$dir/mariadb.pid
    backend=$(backend_of "$port")
    if ping_port "$backend"; then
        find_root_login "$port" || die "a server already answers on 127.0.0.1:$backend but root cannot log in to it (socket $sock or password); stop it or free the port"
        return 0
    fi
    mkdir -p "$dir"
    if [ ! -d "$data/mysql" ]; then
        rm -rf "$data"
        "$INSTALL_DB" --no-defaults --user=root --datadir="$data" --auth-root-authentication-method=normal \
            --skip-test-db --lower-case-table-names=1 >"$dir/install-db.log" 2>&1 \
            || { tail -n 30 "$dir/install-db.log" >&2; die "mariadb-install-db failed for port $port"; }
    fi
    rm -f "$sock" "$pid"
    setsid "$MARIADBD" --no-defaults --user=root --datadir="$data" \
        --port="$backend" --bind-address=127.0.0.1 --socket="$sock" --pid-file="$pid" --log-error="$log" \
        --lower-case-table-names=1 --sql-mode='' --skip-ssl \
        --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci \
        --innodb-buffer-pool-size=64M --innodb-log-file-size=16M --innodb-use-native-aio=0 \
        --max-connections=200 </dev/null >>"$dir/mariadbd.out" 2>&1 &
    for i in $(seq 1 120); do
        if ping_port "$backend" && find_root_login "$port"; then return 0; fi
        sleep 0.5
    done
    tail -n 30 "$log" >&2 2>/dev/null || true
    die "MariaDB for port $port did not come up on $backend (log: $log)"
}

start_relay() {
    local port=$1 dir pidf i
    dir=$RUN_DIR/$port; pidf=$dir/relay.pid
    relay_works "$port" && return 0
    if alive "$pidf"; then kill "$(cat "$pidf")"; sleep 0.5; fi
    if ping_port "$port"; then
        die "something else answers on 127.0.0.1:$port (root cannot log in through it); stop it or free the port"
    fi
    setsid "$PYTHON" "$HERE/collation_proxy.py" 127.0.0.1 "$port" 127.0.0.1 "$(backend_of "$port")" \
        </dev/null >>"$dir/relay.log" 2>&1 &
    echo $! > "$pidf"
    for i in $(seq 1 40); do
        relay_works "$port" && return 0
        sleep 0.25
    done
    tail -n 20 "$dir/relay.log" >&2 2>/dev/null || true
    die "relay on 127.0.0.1:$port did not come up (log: $dir/relay.log)"
}

stop_pid() { # stop_pid PIDFILE
    local p i
    [ -f "$1" ] || return 0
    p=$(cat "$1")
    if kill -0 "$p" 2>/dev/null; then
        kill "$p"
        for i in $(seq 1 60); do kill -0 "$p" 2>/dev/null || break; sleep 0.5; done
    fi
    rm -f "$1"
}

stop_server() {
    stop_pid "$RUN_DIR/$1/relay.pid"
    stop_pid "$RUN_DIR/$1/mariadb.pid"
}

q() { printf "'%s'" "${1//\'/\'\'}"; }

setup_accounts() { # root password everywhere, no anonymous users
    local port=$1 pw user host
    pw=$(root_pw "$port")
    sql "$port" -e "SELECT CONCAT(QUOTE(user), '@', QUOTE(host)) FROM mysql.global_priv WHERE user = ''" |
        while read -r user; do sql "$port" -e "DROP USER $user"; done
    sql "$port" -e "SELECT QUOTE(host) FROM mysql.global_priv WHERE user = 'root'" |
        while read -r host; do
            sql "$port" -e "ALTER USER 'root'@$host IDENTIFIED VIA mysql_native_password USING PASSWORD($(q "$pw")) OR unix_socket"
        done
    sql "$port" <<EOF
CREATE USER IF NOT EXISTS 'root'@'%' IDENTIFIED BY $(q "$pw");
ALTER USER 'root'@'%' IDENTIFIED BY $(q "$pw");
GRANT ALL PRIVILEGES ON *.* TO 'root'@'%' WITH GRANT OPTION;
CREATE USER IF NOT EXISTS 'root'@'localhost' IDENTIFIED VIA mysql_native_password USING PASSWORD($(q "$pw")) OR unix_socket;
GRANT ALL PRIVILEGES ON *.* TO 'root'@'localhost' WITH GRANT OPTION;
FLUSH PRIVILEGES;
EOF
}

app_account() { # app_account PORT USER PASSWORD DB...
    local port=$1 user=$2 pw=$3 host db; shift 3
    for host in '%' 'localhost'; do
        {
            echo "CREATE USER IF NOT EXISTS $(q "$user")@$(q "$host") IDENTIFIED BY $(q "$pw");"
            echo "ALTER USER $(q "$user")@$(q "$host") IDENTIFIED BY $(q "$pw");"
            for db in "$@"; do echo "GRANT ALL PRIVILEGES ON \`$db\`.* TO $(q "$user")@$(q "$host");"; done
        } | sql "$port"
    done
}

# Loads a schema file into DB: new tables are created, and columns added to the file since the
# last run are added to existing tables (through a scratch copy of the schema).
load_schema() { # load_schema PORT DB FILE
    local port=$1 db=$2 file=$3 scratch="_schema_scratch" alters
    [ -f "$file" ] || die "schema file missing: $file"
    sql "$port" -e "CREATE DATABASE IF NOT EXISTS \`$db\` CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci"
    sql "$port" "$db" < "$file" || die "loading $file into $db failed"
    sql "$port" -e "DROP DATABASE IF EXISTS $scratch; CREATE DATABASE $scratch CHARACTER SET utf8mb4"
    sql "$port" "$scratch" < "$file"
    alters=$(sql "$port" -e "
        SELECT CONCAT('ALTER TABLE \`', s.TABLE_NAME, '\` ADD COLUMN \`', s.COLUMN_NAME, '\` ', s.COLUMN_TYPE,
                      IF(s.IS_NULLABLE = 'NO', ' NOT NULL', ' NULL'),
                      IF(s.COLUMN_DEFAULT IS NULL, '', CONCAT(' DEFAULT ', s.COLUMN_DEFAULT)), ';')
        FROM information_schema.COLUMNS s
        JOIN information_schema.TABLES t ON t.TABLE_SCHEMA = '$db' AND t.TABLE_NAME = s.TABLE_NAME
        LEFT JOIN information_schema.COLUMNS c
               ON c.TABLE_SCHEMA = '$db' AND c.TABLE_NAME = s.TABLE_NAME AND c.COLUMN_NAME = s.COLUMN_NAME
        WHERE s.TABLE_SCHEMA = '$scratch' AND c.COLUMN_NAME IS NULL
        ORDER BY s.TABLE_NAME, s.ORDINAL_POSITION")
    sql "$port" -e "DROP DATABASE $scratch"
    if [ -n "$alters" ]; then
        echo "$alters" | sql "$port" "$db" || die "adding new columns to $db failed"
    fi
}

views_over() { # views_over PORT FROM_DB TO_DB: a view in TO_DB for each table of FROM_DB
    local port=$1 from=$2 to=$3 t
    sql "$port" -e "CREATE DATABASE IF NOT EXISTS \`$to\` CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci"
    for t in $(sql "$port" -e "SELECT TABLE_NAME FROM information_schema.TABLES WHERE TABLE_SCHEMA = '$from' AND TABLE_TYPE = 'BASE TABLE'"); do
        sql "$port" -e "CREATE OR REPLACE VIEW \`$to\`.\`$t\` AS SELECT * FROM \`$from\`.\`$t\`"
    done
}

main() {
    case "${1:-}" in
        --stop) stop_server 3306; stop_server 40005; echo "MariaDB stand-in stopped"; return 0 ;;
        --reset) stop_server 3306; stop_server 40005; rm -rf "$RUN_DIR/3306" "$RUN_DIR/40005" ;;
        "") ;;
        *) die "unknown option: $1 (use --stop or --reset)" ;;
    esac

    install_mariadb
    MARIADBD=$(find_bin mariadbd mysqld) || die "mariadbd not found"
    INSTALL_DB=$(find_bin mariadb-install-db mysql_install_db) || die "mariadb-install-db not found"
    CLIENT=$(find_bin mariadb mysql) || die "mariadb client not found"
    ADMIN=$(find_bin mariadb-admin mysqladmin) || die "mariadb-admin not found"
    PYTHON=$(find_bin python3) || {
        wait_dpkg; DEBIAN_FRONTEND=noninteractive apt-get install -y -q --no-install-recommends python3
        PYTHON=$(find_bin python3) || die "python3 not found"; }

    add_hosts
    mkdir -p "$RUN_DIR"

    start_mariadb 3306
    start_mariadb 40005

    setup_accounts 3306
    setup_accounts 40005

    # Online server (also holds a local queromais, the one wCaminhoLocal reaches).
    load_schema 3306 app_db "$ONLINE_SQL"
    views_over 3306 app_db evrevo_evrevo
    load_schema 3306 queromais "$LOCAL_SQL"
    app_account 3306 app_user "$APP_PW" app_db evrevo_evrevo
    app_account 3306 db_user "$DB_USER_PW" evrevo_evrevo app_db

    # Restaurant's local server, used for the connection test.
    load_schema 40005 queromais "$LOCAL_SQL"

    if [ "$(sql 3306 -e 'SELECT COUNT(*) FROM app_db.restaurante')" = 0 ]; then
        sql 3306 < "$SEED_SQL" || die "seeding failed"
        echo "start.sh: seeded a fresh install (restaurant 000001)"
    fi

    start_relay 3306
    start_relay 40005

    echo "MariaDB stand-in up: 127.0.0.1:3306 (app_db, evrevo_evrevo, queromais) and 127.0.0.1:40005 (queromais); data in $RUN_DIR"
}

main "$@"
