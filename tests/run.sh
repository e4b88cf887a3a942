#!/usr/bin/env bash
# Builds the program and its tests, runs the tests under Mono and Xvfb, and ends with "N passed, N failed".
cd "$(dirname "$0")" || exit 1
dotnet build -v q -nologo GalsaBex.Tests.vbproj || exit 1
# The runner is copied beside the program, so that Application.StartupPath is the program's folder.
cp "$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')"/xunit.runner.console/2.9.3/tools/net48/* bin/Debug/net48/
log=$(mktemp)
MONO_IOMAP=all PATH="$PWD/../stubs/path:$PATH" HOSTS_LOG="${HOSTS_LOG:-$PWD/bin/hosts.log}" timeout 1500 xvfb-run -a -s "-screen 0 1280x1024x24" \
  mono bin/Debug/net48/xunit.console.exe bin/Debug/net48/GalsaBex.Tests.dll -noshadow -parallel none 2>&1 | tee "$log"
total=$(grep -oE "Total: [0-9]+" "$log" | tail -1 | grep -oE "[0-9]+")
failed=$(grep -oE "(Failed|Errors): [0-9]+" "$log" | awk '{s+=$NF} END {print s+0}')
rm -f "$log"
[ -n "$total" ] || failed=1
echo "$(( ${total:-0} - ${failed:-0} )) passed, ${failed:-1} failed"
[ -n "$total" ] && [ "${failed:-1}" -eq 0 ]
