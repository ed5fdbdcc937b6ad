#!/usr/bin/env bash
# The start command: prints a bill as the web application would, e.g. bash start.sh 1 WS 101 2026-12-01
# (store code, series, number, date). The report goes to standard output; a failure's message to
# standard error, with exit code 1.
cd "$(dirname "$0")" || exit 1
. ./setup.sh
build=$(dotnet build example/Example.vbproj -nologo -v q 2>&1) || { echo "$build" >&2; exit 1; }
mono example/web/bin/Example.exe "$@"
