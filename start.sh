#!/usr/bin/env bash
# Starts the program as if on the Windows release named (see stubs/windows-release.sh), through the
# stand-ins in stubs/. Run test.sh once first: it installs what is needed.
set -euo pipefail
cd "$(dirname "$0")"
bash stubs/windows-release.sh "${1:-11-24H2}"
# The Settings app stand-in on PATH: each page opened is printed and logged.
pages="${TMPDIR:-/tmp}/tvSettings-pages"
bash stubs/ms-settings-app.sh --links "$pages"
export PATH="$pages:$PATH" MS_SETTINGS_LOG="${MS_SETTINGS_LOG:-$pages/opened.log}"
echo "Settings pages opened are logged in $MS_SETTINGS_LOG"
# The author's mail server stand-in, stopped when the program ends.
source stubs/mail-server.sh
dotnet build src/tvSettings.vbproj
run=(mono src/bin/Debug/net48/tvSettings.exe)
if [ -z "${DISPLAY:-}" ]; then run=(xvfb-run -a "${run[@]}"); fi
"${run[@]}"
