#!/bin/sh
# Stand-in for the board: a raw pseudo-terminal without echo, linked at /dev/ttyACM0 (as such a
# board shows on Linux) or at the path given as the first argument. Each line of standard input
# goes to the program, so a person or a script plays the board's "Pb", "Db", "~ln" and "~" lines.
exec socat -u STDIN "pty,raw,echo=0,link=${1:-/dev/ttyACM0}"
