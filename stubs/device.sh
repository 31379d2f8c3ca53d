#!/bin/sh
# Stand-in for the device and its serial line: socat makes a pty with its link at $1
# (default /tmp/ttyDEVICE); what the device receives is printed to stdout as it comes.
exec socat -u pty,raw,echo=0,link="${1:-/tmp/ttyDEVICE}" -
