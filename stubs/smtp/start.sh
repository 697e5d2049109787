#!/bin/bash
# Stand-in for the mailing robot's SMTP host: smtp.py on $ZALNONEX_SMTP_HOST:587 (STARTTLS) storing each message
# in $RUN/mail; its self-signed certificate is made once and trusted on the machine (update-ca-certificates, which
# runs Mono's cert-sync). Needs root for that. Prints the mail folder.
# Usage: start.sh | start.sh stop      Env: ZALNONEX_SMTP_HOST (127.0.0.1; another 127.0.0.x keeps runs apart), ZALNONEX_RUN_DIR
set -e
HERE=$(cd "$(dirname "$0")" && pwd)
HOST=${ZALNONEX_SMTP_HOST:-127.0.0.1}
PORT=587
RUN=${ZALNONEX_RUN_DIR:-/tmp/zalnonex-server}
CRT=/usr/local/share/ca-certificates/zalnonex-smtp-$HOST.crt
KEY=/etc/ssl/private/zalnonex-smtp-$HOST.key
if [ -f "$RUN/smtp.pid" ]; then
  pid=$(cat "$RUN/smtp.pid")
  grep -qa smtp.py "/proc/$pid/cmdline" 2>/dev/null && kill "$pid" && while kill -0 "$pid" 2>/dev/null; do sleep 0.1; done
  rm -f "$RUN/smtp.pid"
fi
if [ "$1" = stop ]; then echo "stopped"; exit 0; fi

if [ ! -f "$CRT" ]; then
  [[ $HOST =~ ^[0-9.]+$ ]] && SAN=IP:$HOST || SAN=DNS:$HOST
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=$HOST" -addext "subjectAltName=$SAN" \
    -keyout "$KEY" -out "$CRT" 2>/dev/null
  update-ca-certificates >/dev/null 2>&1
fi
rm -rf "$RUN/mail" && mkdir -p "$RUN/mail"
nohup python3 "$HERE/smtp.py" "$HOST" "$PORT" "$RUN/mail" "$CRT" "$KEY" >"$RUN/smtp.log" 2>&1 &
echo $! >"$RUN/smtp.pid"
for _ in $(seq 50); do grep -q listening "$RUN/smtp.log" && break; sleep 0.1; done
grep -q listening "$RUN/smtp.log" || { echo "SMTP stand-in did not start, see $RUN/smtp.log" >&2; exit 1; }
echo "$RUN/mail"
