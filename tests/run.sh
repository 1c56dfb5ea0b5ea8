#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Xvfb with HOME pointed at a fresh
# temporary folder, so no real team file or setting is touched.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests -nologo -v q
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
home=$(mktemp -d)
trap 'rm -rf "$home"' EXIT
status=0
env -u XDG_CONFIG_HOME -u XDG_DATA_HOME HOME="$home" xvfb-run -a mono "$runner" \
  tests/bin/Debug/net48/FantasyFootballOptimizer.Tests.dll -parallel none | tee "$home/out" || status=$?
# xunit's summary as a plain "N passed, N failed" line
awk -F'[:,] *' '/Total:/ { print $2 - $4 - $6 - $8 " passed, " $4 + $6 " failed" }' "$home/out"
exit $status
