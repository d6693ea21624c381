#!/usr/bin/env bash
# Stand-in for the Arduino board: opens a pseudo-terminal at the path it is given (default
# /tmp/arduino) and prints every letter the program writes to it. Type that path as the port name.
exec socat -u "pty,raw,echo=0,link=${1:-/tmp/arduino}" STDOUT
