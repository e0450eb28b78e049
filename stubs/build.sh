# Builds the stand-ins' C libraries into stubs/bin: libuser32.so (Windows' user32.dll) and
# libptyioctl.so (modem lines on a pseudo-terminal, for LD_PRELOAD).
set -e
cd "$(dirname "$0")"
mkdir -p bin
gcc -shared -fPIC -o bin/libuser32.so user32.c
gcc -shared -fPIC -o bin/libptyioctl.so ptyioctl.c -ldl
