# Stand-in for the mail server that Programmfehler.Senden sends error reports through: Debian's
# aiosmtpd on 127.0.0.1:587 (the port is fixed in Infos.vb) with STARTTLS, keeping each mail as a
# file in the maildir $TS3_MAILDIR (new/); server.py lets it speak TLS 1.0 and take any login. Its
# certificate (for IP 127.0.0.1) is made here and trusted through the system store and
# cert-sync; both need root, as does the port. Sourced by ../standins.sh.
if [ "$(id -u)" != 0 ]; then
  echo "SMTP stand-in skipped: port 587 and the certificate store need root" >&2
elif (exec 3<>/dev/tcp/127.0.0.1/587) 2>/dev/null; then
  echo "SMTP stand-in: port 587 is taken (an earlier stand-in still running?)" >&2; return 1
else
  mkdir -p "$RUN/smtp"
  export TS3_MAILDIR=$RUN/smtp/maildir
  # A self-signed certificate that is no CA, so it can vouch for nothing but this server.
  openssl req -x509 -newkey rsa:2048 -nodes -days 2 -subj "/CN=127.0.0.1" \
    -addext "basicConstraints=critical,CA:FALSE" -addext "subjectAltName=IP:127.0.0.1" \
    -keyout "$RUN/smtp/key.pem" -out "$RUN/smtp/cert.pem" 2>/dev/null
  # A fixed name, so each start replaces the previous stand-in's certificate.
  cp "$RUN/smtp/cert.pem" /usr/local/share/ca-certificates/standin-smtp.crt
  update-ca-certificates >/dev/null 2>&1
  cert-sync --quiet /etc/ssl/certs/ca-certificates.crt
  /usr/bin/python3 "$STUBS/smtp/server.py" -n -l 127.0.0.1:587 --tlscert "$RUN/smtp/cert.pem" --tlskey "$RUN/smtp/key.pem" \
    -c aiosmtpd.handlers.Mailbox "$TS3_MAILDIR" >"$RUN/smtp.log" 2>&1 &
  echo $! >>"$RUN/pids"
  setting SMTPServer 127.0.0.1
  wait_port 587
fi
