#!/usr/bin/env bash
# Installs what the build and the tests need (Debian packages), builds, and runs the tests under Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
packages=(mono-complete xvfb xauth libgdiplus python3-aiosmtpd)
dpkg -s "${packages[@]}" >/dev/null 2>&1 || { apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y "${packages[@]}"; }
dotnet build tests/Tests.vbproj
runner="$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
# The Settings app stand-in on PATH, its log named for the tests.
pages=$(mktemp -d)
bash stubs/ms-settings-app.sh --links "$pages"
export PATH="$pages:$PATH" MS_SETTINGS_LOG="$pages/opened.log"
# The author's mail server stand-in, stopped when the tests end; it names its folder in MAIL_STAND_IN_FOLDER.
source stubs/mail-server.sh
cd tests/bin/Debug/net48
xvfb-run -a mono "$runner" Tests.dll
