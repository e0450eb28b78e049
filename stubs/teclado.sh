# Stand-in for the serial keypad device: makes the pseudo-terminal named by its argument with socat,
# for the program to open as its serial port, and passes each line typed here (SUBIR, BAJAR,
# SILENCIO, 1, 2, 3 or 4) to the program as the device would send it, until it is stopped.
exec socat -u STDIN,ignoreeof pty,raw,echo=0,link="$1"
