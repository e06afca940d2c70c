#!/usr/bin/env bash
# Installs what is missing (Debian packages), then builds the stand-ins in stubs/, both programs and their tests.
set -euo pipefail
cd "$(dirname "$0")/.."
missing=()
for package in mono-devel libgdiplus xvfb xauth twm xfonts-75dpi gcc libx11-dev libxtst-dev; do
  dpkg -s "$package" >/dev/null 2>&1 || missing+=("$package")
done
if [ ${#missing[@]} -gt 0 ]; then
  sudo=""; [ "$(id -u)" = 0 ] || sudo=sudo
  $sudo apt-get update -q
  DEBIAN_FRONTEND=noninteractive $sudo apt-get install -y -q "${missing[@]}"
fi
source scripts/env.sh
gcc -shared -fPIC -O2 -o stubs/user32/libuser32.so stubs/user32/user32.c -lX11 -lXtst
for project in stubs/HelpServer 001_Ethaba/src 002_Capybara/src tests/Ethaba.Tests tests/Capybara.Tests; do
  dotnet build "$project" -nologo -v quiet -clp:ErrorsOnly
done
