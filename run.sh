#!/usr/bin/env bash
# Builds and runs the two parts under Mono:
#   ./run.sh test      builds everything and runs all the tests
#   ./run.sh start     starts Christmas List Maker (arguments after "start" go to it, e.g. /f list.clst)
#   ./run.sh example   starts the EvriTra example
# Installs what is missing, brings up the printer stand-in (stubs/printer.sh) and ends the cupsd it
# started when done; runs under xvfb-run when no DISPLAY is set.
set -euo pipefail
cd "$(dirname "$0")"
here=$(pwd)
job=${1:-}; shift || true
case "$job" in test|start|example) ;; *) sed -n '2,5p' "$0"; exit 2 ;; esac

missing=()
command -v mono >/dev/null || missing+=(mono-complete)
command -v xvfb-run >/dev/null || missing+=(xvfb xauth)
[ -e /usr/share/fonts/truetype/liberation/LiberationSans-Regular.ttf ] || missing+=(fonts-liberation)
if [ ${#missing[@]} -gt 0 ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${missing[@]}" >/dev/null
fi

cupsd_pid=$(stubs/printer.sh)
trap 'stubs/printer.sh stop "$cupsd_pid"' EXIT
export MONO_IOMAP=all FONTCONFIG_FILE="$here/stubs/fonts.conf"
run() { if [ -n "${DISPLAY:-}" ]; then "$@"; else xvfb-run -a "$@"; fi; }

case "$job" in
  test)
    dotnet build tests/EvriTra.Tests/EvriTra.Tests.vbproj -v q -nologo
    dotnet build tests/ChristmasListMaker.Tests/ChristmasListMaker.Tests.vbproj -v q -nologo
    runner=${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
    status=0
    log=$(mktemp)
    for t in EvriTra.Tests ChristmasListMaker.Tests; do
      run mono "$runner" "tests/$t/bin/Debug/net48/$t.dll" -parallel none -noshadow 2>&1 | tee -a "$log" || status=1
    done
    # One closing line for both assemblies, from xunit's "Total: N, Errors: E, Failed: F" lines.
    sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\).*/\1 \2 \3/p' "$log" |
      awk '{ t += $1; f += $2 + $3 } END { print t - f " passed, " f " failed" }'
    rm -f "$log"
    exit $status ;;
  start)
    dotnet build 001_ChristmasListMaker/src/ChristmasListMaker.vbproj -v q -nologo
    run mono 001_ChristmasListMaker/src/bin/Debug/net48/ChristmasListMaker.exe "$@" ;;
  example)
    dotnet build 002_EvriTra/example/EvriTraExample.vbproj -v q -nologo
    run mono 002_EvriTra/example/bin/Debug/net48/EvriTraExample.exe "$@" ;;
esac
