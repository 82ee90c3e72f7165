#!/usr/bin/env bash
# Stand-in for the Windows Settings app. On Windows the shell hands an ms-settings: URI to the
# Settings app, which opens that page; under Mono here, Process.Start looks the URI up as a program
# name on PATH. Started under a page's name (a link to this script), it records that page: it prints
# it and appends it to the file that MS_SETTINGS_LOG names.
# `ms-settings-app.sh --links DIR` fills DIR with one such link for each page listed in
# ms-settings-pages.txt; put DIR on PATH. A page not in that list is not found, as on a Windows
# release without that page.
set -euo pipefail
if [ "${1:-}" = --links ]; then
  here=$(dirname "$(readlink -f "$0")")
  mkdir -p "$2"
  while read -r page; do ln -sfn "$here/ms-settings-app.sh" "$2/$page"; done < "$here/ms-settings-pages.txt"
  exit 0
fi
page=$(basename "$0")
echo "Settings app: $page"
if [ -n "${MS_SETTINGS_LOG:-}" ]; then echo "$page" >> "$MS_SETTINGS_LOG"; fi
