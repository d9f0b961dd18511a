# Stand-in for Windows' wininet.dll (wininet.c): built into $RUN/lib/libwininet.so, where Mono finds
# the program's "wininet.dll" through LD_LIBRARY_PATH, both for start.sh's program and for the
# tests. Sourced by ../standins.sh.
mkdir -p "$RUN/lib"
gcc -shared -fPIC -O2 -Wall -o "$RUN/lib/libwininet.so" "$STUBS/wininet/wininet.c" || return 1
export LD_LIBRARY_PATH=$RUN/lib${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}
