#!/bin/bash
# Starts the stand-in servers of the eye-hospital program on this machine (run as root):
# MariaDB with the licence stand-in (licence-server/) and the sync stand-in (sync-server/), and a
# mail server from python3-aiosmtpd on 127.0.0.1 that keeps each mail it receives as a file in
# the Maildir $EYEHOSPITAL_MAIL_DIR/new/. Safe to run again: what already runs is left running.
# Needs Debian's mariadb-server and python3-aiosmtpd.
set -e
here="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
mail_port="${EYEHOSPITAL_SMTP_PORT:-2525}"
mail_dir="${EYEHOSPITAL_MAIL_DIR:-/tmp/eyehospital-mail}"

if mysqladmin ping >/dev/null 2>&1; then
    echo "MariaDB: already running"
else
    if ! service mariadb start >/dev/null 2>&1; then
        install -d -o mysql -g mysql /run/mysqld
        (setsid mysqld_safe >/dev/null 2>&1 &)
    fi
    for _ in $(seq 60); do
        mysqladmin ping >/dev/null 2>&1 && break
        sleep 1
    done
    mysqladmin ping >/dev/null 2>&1 || { echo "MariaDB did not start" >&2; exit 1; }
    echo "MariaDB: started"
fi
mysql < "$here/licence-server/licence-server.sql"
echo "MariaDB: loaded licence-server.sql (database license_db)"
mysql < "$here/sync-server/sync-server.sql"
echo "MariaDB: loaded sync-server.sql (database ehms_sync)"

if (exec 3<>"/dev/tcp/127.0.0.1/$mail_port") 2>/dev/null; then
    echo "Mail: already listening on 127.0.0.1:$mail_port"
else
    mkdir -p "$mail_dir/cur" "$mail_dir/new" "$mail_dir/tmp"
    (setsid /usr/bin/aiosmtpd -n -l "127.0.0.1:$mail_port" -c aiosmtpd.handlers.Mailbox "$mail_dir" \
        >"$mail_dir/aiosmtpd.log" 2>&1 &)
    for _ in $(seq 20); do
        (exec 3<>"/dev/tcp/127.0.0.1/$mail_port") 2>/dev/null && break
        sleep 0.5
    done
    (exec 3<>"/dev/tcp/127.0.0.1/$mail_port") 2>/dev/null || { echo "Mail server did not start" >&2; exit 1; }
    echo "Mail: started on 127.0.0.1:$mail_port, mails kept in $mail_dir/new/"
fi
