#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, then runs every test under Mono and Xvfb.
set -uo pipefail
cd "$(dirname "$0")"
dotnet build tests/VELRAVIA.Tests.vbproj -nologo -v q -clp:ErrorsOnly || exit 1
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
# The tests run with a home of their own, so the settings they save (recent files, ...) stay apart.
HOME="$(mktemp -d)" MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" tests/bin/Debug/net48/VELRAVIA.Tests.dll -parallel none | tee /tmp/velravia-tests.log
rc=${PIPESTATUS[0]}
awk '/Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+/ { gsub(",", ""); t=$3; e=$5; f=$7; s=$9; printf "%d passed, %d failed, %d skipped\n", t-e-f-s, f+e, s }' /tmp/velravia-tests.log
exit $rc
