#!/usr/bin/env bash
# Builds the program and its tests, then runs the xunit tests under Mono inside Xvfb against the local MariaDB
# (database datademon unless DATADEMON_TEST_DB says otherwise), one process per test file, so that a file that
# hangs fails alone after its time limit instead of stopping the run.
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/DataDemon.Tests.vbproj -v q -nologo -clp:ErrorsOnly || exit 1
runner=$(ls -d "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48)/xunit.console.exe
out=tests/bin/Debug/net48
passed=0; failed=0; skipped=0; notes=()
# Each file runs in its own PID namespace: when its run ends, so does all it started (the mail and FTP servers too),
# and none of it holds the run's output or its ports afterwards.
ns=(unshare --pid --fork --mount-proc --kill-child); "${ns[@]}" true 2>/dev/null || ns=()
for file in tests/*Tests.vb; do
  name=$(basename "$file" .vb)
  classes=$(python3 - "$file" <<'PY'
import re, sys
text = open(sys.argv[1]).read()
for m in re.finditer(r'^Public Class (\w+)(.*?)^End Class', text, re.S | re.M):
    if re.search(r'<(Fact|Theory)', m.group(2)): print('-class Data_Demon.Tests.' + m.group(1))
PY
)
  [ -z "$classes" ] && continue
  for attempt in 1 2; do
    rm -f "$out/$name.xml"
    MONO_IOMAP=all xvfb-run -a "${ns[@]}" timeout -k 10 "${TEST_FILE_TIMEOUT:-300}" mono "$runner" "$out/DataDemon.Tests.dll" -noshadow $classes -xml "$out/$name.xml" -verbose \
      | tee "$out/$name.log" | grep -v '\[STARTING\]\|\[FINISHED\]'
    code=${PIPESTATUS[0]}
    # Mono's WinForms driver now and then crashes in native code (libgdiplus/cairo), stalls in a modal loop, or throws in
    # its KillTimer when two threads' message loops stop its one hover timer at once: a file whose process ends without
    # its results (no xml), or with that throw, runs once more, and the run names the tests that failed or were running.
    [ -s "$out/$name.xml" ] && ! grep -q 'XplatUIX11.KillTimer' "$out/$name.log" || [ $code -eq 0 ] && break
    last=$(python3 - "$out/$name.log" <<'PY'
import re, sys
log = open(sys.argv[1], errors='replace').read()
started = re.findall(r'^\s+(\S+) \[STARTING\]', log, re.M)
finished = re.findall(r'^\s+(\S+) \[FINISHED\]', log, re.M)
failed = re.findall(r'^\s+(\S+) \[FAIL\]', log, re.M)
print(' '.join(failed + [t for t in started if t not in finished]) or '-')
PY
)
    notes+=("$name: attempt $attempt ended with code $code; failed or running: $last")
  done
  counts=$(python3 - "$out/$name.xml" <<'PY'
import sys, xml.etree.ElementTree as ET
try:
    a = ET.parse(sys.argv[1]).getroot().find('assembly')
    print(int(a.get('passed')), int(a.get('failed')) + int(a.get('errors', 0)), int(a.get('skipped')))
except Exception:
    print(0, 1, 0)
PY
)
  read p f s <<< "$counts"
  [ $code -ne 0 ] && [ "$f" = 0 ] && { echo "$name: ended with code $code"; f=1; }
  rm -f "$out/$name.xml" "$out/$name.log"
  passed=$((passed + p)); failed=$((failed + f)); skipped=$((skipped + s))
done
for n in "${notes[@]}"; do echo "$n"; done
echo "$passed passed, $failed failed, $skipped skipped"
[ $failed -eq 0 ]
