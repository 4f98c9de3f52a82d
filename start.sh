#!/usr/bin/env bash
# Starts one program, built by .ci/test, in the current folder under Mono with a display.
# Usage: start.sh 001|002|003 [arguments]
set -eu
repo=$(cd "$(dirname "$0")" && pwd)
case "${1:-}" in
  001) exe="$repo/001_ControllerEasyS/src/bin/Debug/net48/ControllerEasyS.exe" ;;
  002) exe="$repo/002_ControllerText/src/bin/Debug/net48/ControllerText.exe" ;;
  003) exe="$repo/003_ImageDigiSite/src/bin/Debug/net48/ImageDigiSite.exe" ;;
  *) echo "usage: start.sh 001|002|003 [arguments]" >&2; exit 2 ;;
esac
shift
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :99 -screen 0 1280x1024x24 >/dev/null 2>&1 &
  export DISPLAY=:99
  sleep 2
fi
export MONO_IOMAP=all
exec mono "$exe" "$@"
