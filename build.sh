#!/usr/bin/env bash
# Builds the kiosk, its stand-ins and the tests, then runs the tests under Mono.
# The tests need MariaDB on 127.0.0.1 (user kiosk) and an X display (Xvfb): see README.md.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/garroNo.Tests.vbproj -nologo -v q
packages="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')"
MONO_IOMAP=all mono "$packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" tests/bin/Debug/net48/garroNo.Tests.dll -noappdomain -parallel none "$@"
