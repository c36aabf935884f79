#!/bin/bash
# Builds Exp_Zallaria with its stand-ins and the tests, then runs the tests under Mono in Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/Zallaria.Tests.vbproj -nologo
PACKAGES="$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')"
RUNNER="${PACKAGES%/}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
# A home of its own: the tests write Mono's registry store and the user settings there.
TEST_HOME="$(mktemp -d)"
trap 'rm -rf "$TEST_HOME"' EXIT
HOME="$TEST_HOME" LANG=C MONO_IOMAP=all xvfb-run -a mono "$RUNNER" tests/bin/Debug/net48/Zallaria.Tests.exe -parallel none -noshadow
