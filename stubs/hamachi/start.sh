# Stand-in for Hamachi (Hamachi.vb): builds it and places it twice, as the installer that nginx
# (../http/start.sh, sourced after this one; it takes the port picked here) serves under
# /download/ and as the client. Sourced by ../standins.sh.
HTTP_PORT=${HTTP_PORT:-$(free_port)}
dotnet build "$STUBS/hamachi" -v q -nologo >"$RUN/hamachi-build.log" || { cat "$RUN/hamachi-build.log" >&2; return 1; }
mkdir -p "$RUN/download" "$RUN/hamachi"
cp "$STUBS/hamachi/bin/Debug/net48/Hamachi.exe" "$RUN/download/Hamachi-Setup.exe"
cp "$STUBS/hamachi/bin/Debug/net48/Hamachi.exe" "$RUN/hamachi/hamachi-2-ui.exe"
setting HamachiDownload "http://127.0.0.1:$HTTP_PORT/download/Hamachi-Setup.exe"
setting HamachiClient "$RUN/hamachi/hamachi-2-ui.exe"
