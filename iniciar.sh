# Starts the program against the stand-ins in stubs/ (see README.md): builds it and the stand-ins'
# libraries, starts the keypad stand-in on a new pseudo-terminal, with this terminal as its keys,
# and opens the program on that pseudo-terminal.
set -e
cd "$(dirname "$0")"
bash stubs/build.sh
dotnet build src -v q -nologo
PTY=$(mktemp -u -t teclado.XXXXXX)
bash stubs/teclado.sh "$PTY" <&0 &
while [ ! -e "$PTY" ]; do sleep 0.1; done
LD_PRELOAD=$PWD/stubs/bin/libptyioctl.so LD_LIBRARY_PATH=$PWD/stubs/bin \
    mono src/bin/Debug/net48/Comunicacionserialprueba.exe "$PTY"
kill $! 2>/dev/null || true
