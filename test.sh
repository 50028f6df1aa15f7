#!/usr/bin/env bash
# Builds every project and runs the VB xunit tests under Mono; installs what is missing first.
set -euo pipefail
cd "$(dirname "$0")"
sudo=; [ "$(id -u)" -eq 0 ] || sudo=sudo
missing=()
command -v mono >/dev/null || missing+=(mono-complete)
if [ ${#missing[@]} -gt 0 ]; then
  $sudo apt-get update && $sudo env DEBIAN_FRONTEND=noninteractive apt-get install -y "${missing[@]}"
fi
dotnet build tests/App.Tests.vbproj -nologo -v q
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
out=$(mktemp)
mono "$runner" tests/bin/App.Tests.dll | tee "$out" || true
summary=$(grep -oE 'Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+' "$out" || true)
rm -f "$out"
[ -n "$summary" ] || { echo "0 passed, 1 failed (the test run did not finish)"; exit 1; }
set -- $(echo "$summary" | grep -oE '[0-9]+')
echo "$(($1 - $2 - $3 - $4)) passed, $(($2 + $3)) failed"
[ $(($2 + $3)) -eq 0 ]
