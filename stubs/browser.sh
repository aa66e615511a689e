#!/usr/bin/env bash
# Stand-in browser, started where Form1's Shell line looks for Internet Explorer, which this machine
# lacks (start.sh puts it there). It prints the address that it is handed and does nothing more.
echo "$@"
