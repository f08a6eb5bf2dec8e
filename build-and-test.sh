#!/usr/bin/env bash
# Builds AsToyBox and its tests, then runs the tests under Mono in a virtual X display.
# Needs the .NET SDK, Mono, Xvfb and the IPA Gothic fonts (.ci/run installs them).
set -euo pipefail
cd "$(dirname "$0")"

dotnet build src/AsToyBox.vbproj -c Release -nologo -v q
dotnet build tests/AsToyBox.Tests.vbproj -c Release -nologo -v q

runner="$(find "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48" -name xunit.console.exe)"
tests="$PWD/tests/bin/Release/net48"

# The program splits its own path at "\" and writes its logs to %UserProfile%\Desktop, so the
# runner is started by a backslash path (MONO_IOMAP=all) in a home of its own.
home="$(mktemp -d)"
mkdir -p "$home/Desktop"
trap 'rm -rf "$home"' EXIT
cd "$tests"
set +e
HOME="$home" UserProfile="$home" MONO_IOMAP=all FONTCONFIG_FILE="$OLDPWD/fonts.conf" \
    LD_LIBRARY_PATH="$OLDPWD/src/bin/Release/net48" \
    timeout 1200 xvfb-run -a -s "-screen 0 1280x1024x24" \
    mono "$(dirname "$runner")/.\\xunit.console.exe" AsToyBox.Tests.dll -noshadow -parallel none | tee "$home/out"
status=${PIPESTATUS[0]}
set -e
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/echo "tests: $((\1-\2-\3-\4)) passed, $((\2+\3)) failed, \4 skipped"/p' "$home/out" | sh
exit "$status"
