# Stand-in for the web servers the program asks: Debian's nginx on 127.0.0.1 (nginx.conf) serves
# Changelog.txt, the IP check page (/ip) and the Hamachi installer stand-in (/download/, put there
# by ../hamachi/start.sh, which also picks the port). The IP check pings 127.0.0.1 first, and so
# does Internet.Ping_Server. Sourced by ../standins.sh.
HTTP_PORT=${HTTP_PORT:-$(free_port)}
mkdir -p "$RUN/nginx"
sed "s#@PORT@#$HTTP_PORT#; s#@STUBS@#$STUBS#; s#@RUN@#$RUN#" "$STUBS/http/nginx.conf" >"$RUN/nginx.conf"
nginx -p "$RUN/nginx" -e "$RUN/nginx.log" -c "$RUN/nginx.conf" &
echo $! >>"$RUN/pids"
setting ChangelogURL "http://127.0.0.1:$HTTP_PORT/Changelog.txt"
setting IPProvider "http://127.0.0.1:$HTTP_PORT/ip"
setting IPProviderHost 127.0.0.1
setting PingServer 127.0.0.1
wait_port "$HTTP_PORT"
