#!/usr/bin/env bash
# Starts the built program under Mono on the X display that DISPLAY names, with the stand-in browser
# in a temporary folder on PATH under the names by which Mono's Shell finds Internet Explorer's path.
cd "$(dirname "$0")" || exit
browser=${TMPDIR:-/tmp}/tv2008-browser
mkdir -p "$browser/C:/Program Files/Internet Explorer"
ln -sf "$PWD/stubs/browser.sh" "$browser/C:\\Program Files\\Internet Explorer\\iexplore.exe"
ln -sf "$PWD/stubs/browser.sh" "$browser/C:/Program Files/Internet Explorer/iexplore.exe"
PATH=$browser:$PATH exec mono src/bin/Debug/net48/TV2008.exe
