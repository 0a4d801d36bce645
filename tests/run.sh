#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono and Xvfb.
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/Mirevik.Tests/Mirevik.Tests.vbproj -nologo -v q -clp:ErrorsOnly || exit 1
Runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
# A home, and so a Mono registry (~/.mono/registry), of its own: every run starts as a first run.
export HOME=$(mktemp -d) MONO_IOMAP=all
# The web hosts the code names are reached through stubs/WebHost, which the tests start on this port.
export http_proxy=http://127.0.0.1:8780
cd tests/Mirevik.Tests/bin/Debug/net48 && find recovery -type f ! -name .gitkeep -delete
# A window manager (openbox) makes the program's window active, as Macro > Playback's SendKeys needs.
timeout 1500 xvfb-run -a sh -c 'openbox >/dev/null 2>&1 & mono "$0" Mirevik.Tests.dll' "$Runner" | tee /tmp/mirevik-tests.log
status=${PIPESTATUS[0]}
summary=$(grep -oE 'Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+' /tmp/mirevik-tests.log | tail -1)
read -r total errors failed skipped < <(echo "$summary" | grep -oE '[0-9]+' | tr '\n' ' ')
echo "$((${total:-0} - ${errors:-0} - ${failed:-0} - ${skipped:-0})) passed, $((${failed:-0} + ${errors:-0})) failed"
exit $status
