#!/usr/bin/env bash
# ./run.sh        builds POS and starts it in the working folder data/ (made on the first start)
# ./run.sh test   builds the tests and runs them under Mono; the last line is "N passed, N failed"
#                 (more arguments go to the xunit console runner, e.g. -class Tests.SesiTest)
set -euo pipefail
cd "$(dirname "$0")"
display() { [ -n "${DISPLAY:-}" ] || echo "xvfb-run -a"; }
# Printing goes to the CUPS PDF printer (see README): cupsd runs and its cups-pdf queue is the default.
printer() {
  lpstat -d 2>/dev/null | grep -q 'destination: PDF' && return
  lpstat -r 2>/dev/null | grep -q 'scheduler is running' || cupsd
  lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd -E && lpadmin -d PDF
}
case "${1:-start}" in
  start)
    dotnet build src/POS.vbproj -nologo -v q
    mkdir -p data && cd data
    # The program opens these names relative to the working folder (see README).
    db='C:\Program Files\Pos Ralnofen\Renvovik\Renvovik.db'
    [ -f "$db" ] || sqlite3 "$db" < ../src/Renvovik.sql
    for f in ../src/report/*.rdlc; do
      [ -f "$f" ] && cp "$f" "C:\\Program Files\\Pos Ralnofen\\report\\${f##*/}"
    done
    printer || true
    exec $(display) mono ../src/bin/Debug/POS.exe
    ;;
  test)
    dotnet build tests/Tests.vbproj -nologo -v q
    cd tests/bin/Debug
    runner=$(ls -d "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48)
    printer || true
    set +e
    timeout 3600 $(display) mono "$runner/xunit.console.exe" Tests.exe -noshadow "${@:2}" | tee test-output.txt
    set -e
    summary=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' test-output.txt || echo "Total: 0, Errors: 1, Failed: 0, Skipped: 0")
    read -r total errors failed skipped <<<"$(echo "$summary" | tr -dc '0-9 ' | tr -s ' ')"
    echo "$((total - errors - failed - skipped)) passed, $((errors + failed)) failed"
    [ $((errors + failed)) -eq 0 ]
    ;;
esac
