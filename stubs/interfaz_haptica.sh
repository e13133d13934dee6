#!/bin/sh
# Stand-in for the haptic interface, a serial device that can't be had here. While it runs, a
# pseudo terminal from socat stands as the serial port node given as $1 (/dev/ttyUSB0 by
# default) and echoes back what is written to it; stopping it (Ctrl+C, kill) removes the node.
# Making the node in /dev needs root.
exec socat pty,raw,echo=0,link="${1:-/dev/ttyUSB0}" PIPE
