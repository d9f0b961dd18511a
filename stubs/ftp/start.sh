# Stand-in for the download server (FTP): Debian's pyftpdlib serves this folder on 127.0.0.1 with
# the user and password that Infos.vb holds. Sourced by ../standins.sh.
FTP_PORT=$(free_port)
/usr/bin/python3 -m pyftpdlib -i 127.0.0.1 -p "$FTP_PORT" -u '<FTP_USER>' -P '<FTP_PASSWORD>' -d "$STUBS/ftp" >"$RUN/ftp.log" 2>&1 &
echo $! >>"$RUN/pids"
setting FTPPfad "ftp://127.0.0.1:$FTP_PORT/"
wait_port "$FTP_PORT"
