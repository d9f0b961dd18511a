# Starts the stand-ins for the servers the program talks to, all on 127.0.0.1, each from its
# folder's start.sh, and exports TS3_<Setting>=<value> for every setting of My.Settings that has
# to point at them. Source it; standins_config <file.exe.config> writes those values into a
# program's config, standins_stop ends the stand-ins.
STUBS=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
RUN=$(mktemp -d /tmp/ts3standins.XXXX)
export TS3_STANDINS_RUN=$RUN

free_port() { /usr/bin/python3 -c 'import socket; s = socket.socket(); s.bind(("127.0.0.1", 0)); print(s.getsockname()[1])'; }
setting() { export "TS3_$1=$2"; }
wait_port() {
  for _ in $(seq 50); do
    (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null && return 0
    sleep 0.1
  done
  echo "stand-in on port $1 did not start" >&2; return 1
}

standins_config() {
  /usr/bin/python3 - "$1" <<'PY'
import os, re, sys
from xml.sax.saxutils import escape
path = sys.argv[1]
text = open(path, encoding="utf-8").read()
for name, value in os.environ.items():
    if name.startswith("TS3_"):
        pattern = r'(<setting name="%s"[^>]*>\s*<value>).*?(</value>)' % re.escape(name[4:])
        text = re.sub(pattern, lambda m: m.group(1) + escape(value) + m.group(2), text, flags=re.S)
open(path, "w", encoding="utf-8").write(text)
PY
}

standins_stop() {
  [ -f "$RUN/pids" ] && kill $(cat "$RUN/pids") 2>/dev/null
  rm -f "$RUN/pids"
}

for start in "$STUBS"/*/start.sh; do
  . "$start" || return 1
done
