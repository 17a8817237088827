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
log=$(mktemp)
(cd "$out" && MONO_IOMAP=all xvfb-run -a -s "-screen 0 1600x1000x24" mono xunit.console.exe DordaFen.Tests.dll \
    -noshadow -noappdomain -parallel none) 2>&1 | tee "$log"
read -r total errors failed skipped < <(grep -oE "Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+" "$log" | tail -1 | tr -dc '0-9 ' | awk '{print $1, $2, $3, $4}')
rm -f "$log"
total=${total:-0}; errors=${errors:-1}; failed=${failed:-0}; skipped=${skipped:-0}
failed=$((failed + errors))
echo "$((total - failed - skipped)) passed, $failed failed$([ "$skipped" -gt 0 ] && echo ", $skipped skipped")"
[ "$total" -gt 0 ] && [ "$failed" -eq 0 ]
