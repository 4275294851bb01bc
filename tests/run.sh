#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono on a virtual display, with a
# fresh home folder so that no user's settings file or Mono registry is touched.
set -eo pipefail
cd "$(dirname "$0")"
dotnet build -nologo -v quiet writertool.Tests.vbproj
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
home="$(mktemp -d)"
trap 'rm -rf "$home"' EXIT
status=0
HOME="$home" XDG_CONFIG_HOME="$home/.config" MONO_IOMAP=all xvfb-run -a \
    mono "$runner" bin/Debug/net48/writertool.Tests.dll -noshadow -parallel none | tee "$home/out" || status=$?
awk -F'[:,] *' '/Total:/ { print $2 - $6 - $8 " passed, " $4 + $6 " failed, " $8 " skipped" }' "$home/out"
exit $status
