# Stand-in for serial devices: one socat pseudo-terminal pair linked as /dev/ttyUSB0 and /dev/ttyUSB1 (run as root).
socat pty,link=/dev/ttyUSB0,raw pty,link=/dev/ttyUSB1,raw > /dev/null 2>&1 &
sleep 1
