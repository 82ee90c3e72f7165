#!/usr/bin/env bash
# Stand-in for the Windows host's registry: writes the version facts that Windows keeps under
# HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion into Mono's registry store, so the
# program believes it runs on the release named here. Writing the store needs root.
# Usage: windows-release.sh RELEASE
#   RELEASE: 10-1903 10-1909 10-2004 10-20H2 10-21H1 10-21H2 10-22H2 11-22H2 11-23H2 11-24H2
#            and releases the program refuses: 10-1809 8.1
set -euo pipefail
# name  ReleaseId  CurrentBuildNumber  DisplayVersion (- where the release has none)
case "${1:-}" in
  10-1809) v=("Windows 10 Pro" 1809 17763 -) ;;
  10-1903) v=("Windows 10 Pro" 1903 18362 -) ;;
  10-1909) v=("Windows 10 Pro" 1909 18363 -) ;;
  10-2004) v=("Windows 10 Pro" 2004 19041 -) ;;
  10-20H2) v=("Windows 10 Pro" 2009 19042 20H2) ;;
  10-21H1) v=("Windows 10 Pro" 2009 19043 21H1) ;;
  10-21H2) v=("Windows 10 Pro" 2009 19044 21H2) ;;
  10-22H2) v=("Windows 10 Pro" 2009 19045 22H2) ;;
  # Windows 11 still says "Windows 10" in ProductName; its build number tells it apart.
  11-22H2) v=("Windows 10 Pro" 2009 22621 22H2) ;;
  11-23H2) v=("Windows 10 Pro" 2009 22631 23H2) ;;
  11-24H2) v=("Windows 10 Pro" 2009 26100 24H2) ;;
  8.1) v=("Windows 8.1 Pro" - 9600 -) ;;
  *) echo "usage: $0 {10-1809|10-1903|10-1909|10-2004|10-20H2|10-21H1|10-21H2|10-22H2|11-22H2|11-23H2|11-24H2|8.1}" >&2; exit 2 ;;
esac
dir="/etc/mono/registry/LocalMachine/software/microsoft/windows nt/currentversion"
mkdir -p "$dir"
{
  echo '<values>'
  echo "  <value name=\"ProductName\" type=\"string\">${v[0]}</value>"
  [ "${v[1]}" = - ] || echo "  <value name=\"ReleaseId\" type=\"string\">${v[1]}</value>"
  echo "  <value name=\"CurrentBuildNumber\" type=\"string\">${v[2]}</value>"
  [ "${v[3]}" = - ] || echo "  <value name=\"DisplayVersion\" type=\"string\">${v[3]}</value>"
  echo '</values>'
} > "$dir/values.xml"
echo "registry: ${v[0]} ReleaseId ${v[1]} build ${v[2]} DisplayVersion ${v[3]}"
