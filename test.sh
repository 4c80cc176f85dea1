#!/usr/bin/env bash
# Builds the program and its tests, starts the stand-ins and runs the tests: bash test.sh [name]
set -e
exec 9>/tmp/evrevo-test.lock; flock 9  # one run at a time: the runs share the databases
repo=$(cd "$(dirname "$0")" && pwd)
home=${EVREVO_TEST_HOME:-/tmp/evrevo-test}
dotnet build "$repo/tests/Evrevo.Tests/Evrevo.Tests.vbproj" -nologo -v q
bash "$repo/stubs/services.sh" 9>&-  # servers started there must not keep the lock
bash "$repo/stubs/layout.sh" "$home"
cd "$home"
export LANG=pt_BR.UTF-8 EVREVO_REPO=$repo BROWSER=${BROWSER:-$repo/stubs/browser.sh}
xvfb-run -a -s "-screen 0 1920x1080x24" mono "$repo/tests/Evrevo.Tests/bin/Debug/net48/Evrevo.Tests.exe" "$@"
