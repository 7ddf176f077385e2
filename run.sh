#!/usr/bin/env bash
# Starts the program here: builds it if needed, lays out the run folder with the Windows folders the
# program names, serves the statute update server stand-in, and runs the program under Mono.
set -e
top="$(cd "$(dirname "$0")" && pwd)"
exe="$top/001_CriminalComplaint/src/bin/Debug/net48/CriminalComplaint.exe"
[ -f "$exe" ] || dotnet build "$top/CriminalComplaint.sln" -nologo -v q
run="${CC_RUN:-$top/run}"
install="$run/C:/Program Files/PelteViaCountyCircuitClerk/CriminalComplaint"
mkdir -p "$run/C:/Users/Public/Documents" "$install/ApplicationData"
cp "$top/001_CriminalComplaint/src/ApplicationData/"* "$install/ApplicationData/"
python3 -m http.server 8765 --bind 127.0.0.1 --directory "$top/stubs/statute-server" >"$run/statute-server.log" 2>&1 &
server=$!
trap 'kill $server 2>/dev/null' EXIT
export PATH="$top/stubs/bin:$PATH"
cd "$run"
if [ -n "$DISPLAY" ]; then
  mono "$exe" "$@"
else
  xvfb-run -a -s "-screen 0 1280x1024x24" mono "$exe" "$@"
fi
