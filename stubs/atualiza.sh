#!/bin/sh
# Stand-in for the manager's updater (c:\somer\atualiza.exe, which Mono looks for at
# /somer/atualiza.exe): it only records that it was started, in the working folder.
echo "atualiza $(date '+%F %T')" >> atualiza.log
