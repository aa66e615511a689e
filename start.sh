#!/usr/bin/env bash
# Starts the built program under Mono on the X display that DISPLAY names.
cd "$(dirname "$0")" && exec mono src/bin/Debug/net48/TV2008.exe
