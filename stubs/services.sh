#!/usr/bin/env bash
# Starts the stand-ins for the servers the program talks to (see README), each only once.
set -e
here=$(cd "$(dirname "$0")" && pwd)
bash "$here/db/start.sh"
