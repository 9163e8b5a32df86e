#!/usr/bin/env bash
# Builds the installer, the stand-ins in stubs/ and the tests, and runs the tests under Mono on their own Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/Installer.Tests.vbproj
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
MONO_IOMAP=all xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net452/xunit.console.exe" \
  tests/bin/Debug/net48/Installer.Tests.dll
