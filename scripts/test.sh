#!/usr/bin/env bash
# Builds everything (installing what is missing), then runs both programs' tests under Xvfb with a window manager and the stand-ins.
set -uo pipefail
cd "$(dirname "$0")/.."
bash scripts/build.sh || exit 1
source scripts/env.sh
start_help_server
log=$(mktemp)
xvfb-run -a -s "-screen 0 1280x1024x24" bash -c '
  twm >/dev/null 2>&1 &
  sleep 1
  status=0
  for project in tests/Ethaba.Tests tests/Capybara.Tests; do
    dotnet test "$project" --no-build -nologo || status=1
  done
  exit $status' 2>&1 | tee "$log"
status=${PIPESTATUS[0]}
sed -n 's/.*Failed: *\([0-9]*\), Passed: *\([0-9]*\),.*/\1 \2/p' "$log" | awk '{f+=$1; p+=$2} END {printf "tests: %d passed, %d failed\n", p, f}'
rm -f "$log"
exit $status
