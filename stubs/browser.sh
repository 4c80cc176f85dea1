#!/usr/bin/env bash
# Stand-in for the web browser that xdg-open starts (BROWSER in start.sh and test.sh): appends
# each address it is given to $EVREVO_RUN/browser.log (default /tmp/evrevo-run).
run=${EVREVO_RUN:-/tmp/evrevo-run}
mkdir -p "$run"
for address in "$@"; do printf '%s\n' "$address" >> "$run/browser.log"; done
