#!/usr/bin/env bash
# The test command: installs what is missing, loads the sample database, builds stubs/, src/, example/
# and tests/, and runs the tests under Mono.
cd "$(dirname "$0")" || exit 1
. ./setup.sh
dotnet test tests/Tests.vbproj
