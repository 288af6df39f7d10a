#!/bin/bash
# Builds the stand-in skin library, the component, both demos and their tests, then runs all
# tests under Mono. Without a DISPLAY it runs itself under xvfb-run.
set -euo pipefail
cd "$(dirname "$0")"
if [ -z "${DISPLAY:-}" ]; then
	exec xvfb-run -a "$PWD/build.sh" "$@"
fi
make -s -C stubs/skinengine
dotnet build tests/cs/SkinEngine.Tests.csproj
dotnet build tests/vb/dotnetvb.Tests.vbproj
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: *//')
export LD_LIBRARY_PATH="$PWD/stubs/skinengine/bin${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}"
mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
	tests/cs/bin/Debug/net48/SkinEngine.Tests.dll tests/vb/bin/Debug/net48/dotnetvb.Tests.dll -parallel none
