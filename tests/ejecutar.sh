#!/bin/bash
# Builds the solution and runs every test project under mono, against the local MariaDB and an
# Xvfb display. Prints "N passed, N failed"; exits non-zero when a test fails.
ROOT="$(cd "$(dirname "$0")/.." && pwd)"
cd "$ROOT"
bash db/iniciar.sh || exit 1
if [ -z "$DISPLAY" ]; then
  Xvfb :99 -screen 0 1280x1024x24 >/dev/null 2>&1 &
  export DISPLAY=:99
  sleep 1
fi
[ -f stubs/smtp_sink.py ] && { python3 stubs/smtp_sink.py 2525 >/dev/null 2>&1 & SINK=$!; }
dotnet build Enterprise.sln -nologo -v q -clp:ErrorsOnly || exit 1
RUNNER=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
PASS=0; FAIL=0; OUT=$(mktemp -d)
for p in $(dotnet sln Enterprise.sln list | tr '\\' / | grep -E '^tests/.*\.vbproj$'); do
  n=$(basename "$p" .vbproj)
  dll="$(dirname "$p")/bin/Debug/net48/$n.dll"
  rm -f "$OUT/$n.xml"
  [ -f "$dll" ] || { echo "missing $dll"; FAIL=$((FAIL+1)); continue; }
  for vez in 1 2; do
    # -noappdomain: no test AppDomain is unloaded at the end (mono could hang in that unload)
    ( cd "$(dirname "$dll")" && timeout -k 10 600 mono "$RUNNER" "$n.dll" -parallel none -noshadow -noappdomain -xml "$OUT/$n.xml" ) | grep -v -E '^\s*$'
    rc=${PIPESTATUS[0]}
    # Only a runner that mono's native code killed with a signal (134 SIGABRT, 139 SIGSEGV) and no
    # results runs once more; a hang (timeout: 124, 137) or a failed test does not.
    if [ -f "$OUT/$n.xml" ] || [ $rc -lt 128 ] || [ $rc -eq 137 ] || [ $vez -eq 2 ]; then break; fi
    echo "$n: the runner died of signal $((rc - 128)) with no results; run once more"
  done
  if [ -f "$OUT/$n.xml" ]; then
    t=$(grep -o 'total="[0-9]*"' "$OUT/$n.xml" | head -1 | grep -o '[0-9]*')
    f=$(grep -o 'failed="[0-9]*"' "$OUT/$n.xml" | head -1 | grep -o '[0-9]*')
    e=$(grep -o 'errors="[0-9]*"' "$OUT/$n.xml" | head -1 | grep -o '[0-9]*')
    s=$(grep -o 'skipped="[0-9]*"' "$OUT/$n.xml" | head -1 | grep -o '[0-9]*')
    PASS=$((PASS + t - f - s)); FAIL=$((FAIL + f + e)); rm -f "$OUT/$n.xml"
  else
    echo "$n: no results (the runner hung or died)"; FAIL=$((FAIL+1))
  fi
done
rm -rf "$OUT"
[ -n "$SINK" ] && kill $SINK 2>/dev/null
echo "$PASS passed, $FAIL failed"
[ "$FAIL" -eq 0 ]
