#!/usr/bin/env bash
# Builds the program and its tests, runs the tests under Mono (in Xvfb when no display is set) and
# ends with the line 'N passed, N failed'.
set -e
here=$(cd "$(dirname "$0")" && pwd)
if [ -z "$DISPLAY" ]; then exec xvfb-run -a -s "-screen 0 1280x1024x24" bash "$0" "$@"; fi
dotnet build "$here/ValviRa.Tests.vbproj" -v q -nologo -clp:ErrorsOnly
out="$here/bin/Debug/net48"
results=$(mktemp -d)
export XDG_DATA_HOME="$results/data" XDG_CONFIG_HOME="$results/config" TMPDIR="$results" MONO_IOMAP=all
cd "$out"
set +e
mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" ValviRa.Tests.dll -parallel none -noshadow -xml "$results/results.xml" "$@"
rc=$?
set -e
passed=$(grep -o 'passed="[0-9]*"' "$results/results.xml" 2>/dev/null | head -1 | tr -dc 0-9)
failed=$(grep -o 'failed="[0-9]*"' "$results/results.xml" 2>/dev/null | head -1 | tr -dc 0-9)
echo "${passed:-0} passed, ${failed:-0} failed"
exit $rc
