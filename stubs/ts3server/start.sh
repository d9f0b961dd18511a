# Stand-in for the voice server: builds stubs/ts3server (dotnet build, then mkbundle with Debian's
# Mono 4.5 libraries into one native ts3server.exe, listed by Mono as process "ts3server") unless
# it is up to date, and packs it into the download server's Data/ as the server packages.
# Exports TS3SERVER_STANDIN=<the bundled ts3server.exe>. Sourced by ../standins.sh.
TS3SERVER_STANDIN=$STUBS/ts3server/bin/bundle/ts3server.exe
if [ ! -f "$TS3SERVER_STANDIN" ] || [ -n "$(find "$STUBS/ts3server" -maxdepth 1 \( -name '*.vb' -o -name '*.vbproj' \) -newer "$TS3SERVER_STANDIN")" ]; then
  mkdir -p "$(dirname "$TS3SERVER_STANDIN")" && dotnet build "$STUBS/ts3server" -v q -nologo >"$RUN/ts3server-build.log" 2>&1 &&
    mkbundle --simple -o "$TS3SERVER_STANDIN" "$STUBS/ts3server/bin/Debug/net48/ts3server.exe" -L /usr/lib/mono/4.5 \
      --machine-config /etc/mono/4.5/machine.config --config /etc/mono/config >>"$RUN/ts3server-build.log" 2>&1 ||
    { cat "$RUN/ts3server-build.log" >&2; return 1; }
fi
export TS3SERVER_STANDIN
# The program unpacks with DotNetZip (Erstellen.Install), which applies an entry's attributes with
# File.SetAttributes only when the entry was made on MS-DOS or NTFS. Mono's File.SetAttributes
# hands attributes with the top bit set to its own Unix extension (0x8000, mode in the upper 16
# bits); the regular-file bit of mode 0100755 is that top bit, so ts3server.exe stays executable.
/usr/bin/python3 - "$TS3SERVER_STANDIN" "$STUBS/ftp/Data" <<'PY'
import os, sys, zipfile
bundle, data = sys.argv[1:]
os.makedirs(data, exist_ok=True)
for bits in ("64Bit", "32Bit"):
    target = os.path.join(data, "TS3Server_%s.zip" % bits)
    if os.path.exists(target) and os.path.getmtime(target) >= os.path.getmtime(bundle):
        continue
    entry = zipfile.ZipInfo.from_file(bundle, "ts3server.exe")
    entry.create_system = 0
    entry.external_attr = (0o100755 << 16) | 0x8000
    entry.compress_type = zipfile.ZIP_DEFLATED
    with zipfile.ZipFile(target + ".part", "w") as z, open(bundle, "rb") as f:
        z.writestr(entry, f.read())
    os.replace(target + ".part", target)
PY
