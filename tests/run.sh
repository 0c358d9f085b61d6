#!/usr/bin/env bash
# Installs what a new machine lacks, builds the program and its tests, and runs the tests under Xvfb.
set -u
cd "$(dirname "$0")/.."
need=""
for p in mono-complete xvfb xauth sqlite3 cups cups-pdf fonts-dejavu-core; do
  dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
done
if [ -n "$need" ]; then
  apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null || exit 1
fi
sh stubs/printer.sh || exit 1
dotnet build tests -nologo -v q || exit 1
results=$(mktemp)
xvfb-run -a env MONO_IOMAP=all mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe \
  tests/bin/Debug/net48/addressbook1.Tests.dll -parallel none -xml "$results"
rc=$?
passed=$(grep -o 'passed="[0-9]*"' "$results" | head -1 | tr -dc 0-9)
failed=$(grep -o 'failed="[0-9]*"' "$results" | head -1 | tr -dc 0-9)
echo "${passed:-0} passed, ${failed:-0} failed"
exit $rc
