#!/bin/bash
# Usage: ./start.sh cs|vb
# Builds what is needed and starts the C# or the VB demo under Mono, with the stand-in skin
# library loaded, on the DISPLAY that is set.
set -euo pipefail
cd "$(dirname "$0")"
case "${1:-}" in
	cs) project=dotnet_cs/dotnetcs.csproj; program=dotnet_cs/bin/Debug/net48/dotnetcs.exe ;;
	vb) project=dotnet_vb/dotnetvb.vbproj; program=dotnet_vb/bin/Debug/net48/dotnetvb.exe ;;
	*) echo "usage: $0 cs|vb" >&2; exit 2 ;;
esac
make -s -C stubs/skinengine
dotnet build "$project" >/dev/null
export LD_LIBRARY_PATH="$PWD/stubs/skinengine/bin${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}"
exec mono "$program"
