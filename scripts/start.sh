#!/usr/bin/env bash
# Usage: scripts/start.sh ethaba|capybara
# Builds when needed and starts the program on $DISPLAY, or on an Xvfb of its own when none is set.
set -euo pipefail
cd "$(dirname "$0")/.."
case "${1:-}" in
  ethaba) exe=001_Ethaba/src/bin/Debug/net48/Ethaba.exe ;;
  capybara) exe=002_Capybara/src/bin/Debug/net48/Capybara.exe ;;
  *) echo "usage: $0 ethaba|capybara" >&2; exit 2 ;;
esac
bash scripts/build.sh
source scripts/env.sh
start_help_server
if [ -n "${DISPLAY:-}" ]; then
  mono "$exe"
else
  xvfb-run -a -s "-screen 0 1280x1024x24" bash -c 'twm >/dev/null 2>&1 & mono "$0"' "$exe"
fi
