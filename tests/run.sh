#!/usr/bin/env bash
# Builds both programs and the tests, then runs the tests under Mono, in Xvfb when there is no display.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build Tests.vbproj -nologo -v q
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
x=(); [ -n "${DISPLAY:-}" ] || x=(xvfb-run -a -s "-screen 0 1280x1024x24 -dpi 96")
MONO_IOMAP=all "${x[@]}" mono "$runner" bin/Tests.exe -noshadow -parallel none
