#!/usr/bin/env bash
# Starts the stand-ins for the servers the program talks to (see README), each only once.
set -e
here=$(cd "$(dirname "$0")" && pwd)
run=${EVREVO_RUN:-/tmp/evrevo-run}
bash "$here/db/start.sh"
mkdir -p "$run"

# True when the process whose id is in the file is alive.
alive() { [ -f "$1" ] && kill -0 "$(cat "$1")" 2>/dev/null; }

# Push server (port 80): stubs/push, a VB console program run with mono.
exe=$here/push/bin/Debug/net48/Push.exe
if [ ! "$exe" -nt "$here/push/Push.vb" ] || [ ! "$exe" -nt "$here/push/Push.vbproj" ]; then
  dotnet build "$here/push/Push.vbproj" -nologo -v q 9>&-
fi
if ! alive "$run/push.pid"; then
  setsid mono "$exe" "$run" </dev/null >>"$run/push.out" 2>&1 9>&- &
  echo $! > "$run/push.pid"
fi

# Mail server (port 587): stubs/mail/smtp.py, with a certificate made once and trusted by Mono.
mkdir -p "$run/mail"
if [ ! -f "$run/mail/cert.pem" ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=mail.delivery-mail.example \
    -addext subjectAltName=DNS:mail.delivery-mail.example \
    -keyout "$run/mail/key.pem" -out "$run/mail/cert.pem" 2>/dev/null
fi
if ! cmp -s "$run/mail/cert.pem" /usr/local/share/ca-certificates/evrevo-mail.crt; then
  cp "$run/mail/cert.pem" /usr/local/share/ca-certificates/evrevo-mail.crt
  update-ca-certificates >/dev/null 2>&1
  cert-sync --quiet /etc/ssl/certs/ca-certificates.crt
fi
if ! alive "$run/mail.pid"; then
  setsid /usr/bin/python3 "$here/mail/smtp.py" "$run/mail/Maildir" "$run/mail/cert.pem" "$run/mail/key.pem" \
    </dev/null >>"$run/mail.out" 2>&1 9>&- &
  echo $! > "$run/mail.pid"
fi

# FTP server (port 21) for the product photos: Debian's pyftpdlib, one folder a restaurant.
for id in $(mariadb --no-defaults -uroot --socket="$run/mysql/3306/mysqld.sock" -N -e 'select id_restaurante from app_db.restaurante'); do
  mkdir -p "$run/ftp/produtos/$id"
done
if ! alive "$run/ftp.pid"; then
  setsid /usr/bin/python3 -m pyftpdlib -i 127.0.0.1 -p 21 -w -d "$run/ftp" -u FTP_USUARIO -P FTP_SENHA \
    </dev/null >>"$run/ftp.out" 2>&1 9>&- &
  echo $! > "$run/ftp.pid"
fi

# Printer: CUPS with a PDF printer as the default.
bash "$here/printer.sh"

# Wait until the servers answer.
for port in 80 587 21; do
  for i in $(seq 1 80); do
    (exec 3<>/dev/tcp/127.0.0.1/$port) 2>/dev/null && break
    sleep 0.25
  done
done
