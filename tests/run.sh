#!/usr/bin/env bash
# Builds NORVEDEX and its tests, then runs them with xunit's console runner under Mono and Xvfb.
# Needs MariaDB running with stubs/setup.sh applied (see README).
set -euo pipefail
cd "$(dirname "$0")/NORVEDEX.Tests"
dotnet build -nologo -v q
runner=$(ls -d "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
cd bin/Debug/net48
MONO_IOMAP=all timeout 1500 xvfb-run -a -s "-screen 0 1600x1200x24" mono "$runner" NORVEDEX.Tests.dll -noshadow -parallel none
