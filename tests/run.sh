#!/usr/bin/env bash
# The README's test command: builds the program and its tests, starts PostgreSQL and the SQL Server
# replacement (stubs/SqlServer/start.sh, idempotent), runs the tests under Mono on a virtual display and
# ends with one line "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")/.."
[ ! -f stubs/SqlServer/start.sh ] || bash stubs/SqlServer/start.sh || { echo "database start failed"; echo "0 passed, 1 failed"; exit 1; }
dotnet build tests/DordaFen.Tests/DordaFen.Tests.vbproj -c Release -clp:ErrorsOnly -v:q || { echo "0 passed, 1 failed"; exit 1; }
# The runner sits beside the program, so the program finds its settings files and Templates\ as it does
# beside DordaFen.exe (My.Application.Info.DirectoryPath, the current directory).
out=tests/DordaFen.Tests/bin/Release/net48
cp ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/* "$out/"
classes=$(grep -ohE "^Public Class [A-Za-z0-9]+Tests\b" tests/DordaFen.Tests/*.vb | awk '{print $3}' | sort)
log=$(mktemp)
# One Mono process per test class, as the program runs once per user session: each class starts with
# the program's forms new. A class whose process the Mono runtime itself aborts (no summary), or that hangs
# in its crash report for 10 minutes, or that could not open the virtual display, runs again once.
export classes log
(cd "$out" && MONO_IOMAP=all xvfb-run -a -s "-screen 0 1600x1000x24" bash -c '
  for c in $classes; do
    for try in 1 2; do
      timeout -k 10 600 mono --debug xunit.console.exe DordaFen.Tests.dll -noshadow -noappdomain -parallel none -class "DordaFen.Tests.$c" > "$log.$c" 2>&1
      cat "$log.$c"
      grep -qE "Total: [0-9]+, Errors" "$log.$c" && ! grep -q "Could not open display" "$log.$c" && break
      echo "== $c: the Mono process ended without a summary or a display; running the class again"
    done
    s=$(grep -oE "Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+" "$log.$c" | tail -1)
    echo "${s:-Total: 1, Errors: 1, Failed: 0, Skipped: 0}" >> "$log"
    rm -f "$log.$c"
  done') 2>&1
read -r total errors failed skipped < <(tr -dc '0-9 \n' < "$log" | awk '{t+=$1; e+=$2; f+=$3; s+=$4} END {print t+0, e+0, f+0, s+0}')
rm -f "$log"
failed=$((failed + errors))
echo "$((total - failed - skipped)) passed, $failed failed$([ "$skipped" -gt 0 ] && echo ", $skipped skipped")"
[ "$total" -gt 0 ] && [ "$failed" -eq 0 ]
