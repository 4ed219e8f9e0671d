#!/bin/bash
# Builds GolfScore and its tests, then runs them under Mono (in Xvfb when no display is set).
# The tests lay their sample data into the program's data folder, /GolfScore.
set -e
cd "$(dirname "$0")"
dotnet build tests/GolfScore.Tests/GolfScore.Tests.vbproj -v q -nologo
export MONO_IOMAP=all LANG=ja_JP.UTF-8 FONTCONFIG_FILE="$PWD/fonts.conf"
out=tests/GolfScore.Tests/bin/Debug/net48
# The runner sits beside the program's files, as Application.StartupPath is where it finds its images.
cp ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.* "$out/"
runner="$out/xunit.console.exe"
x=""; [ -n "$DISPLAY" ] || x="xvfb-run -a -s '-screen 0 1280x1024x24'"
rm -f "$out/results.xml"
# Mono's exit code is unreliable here (a WinForms finalizer may throw at shutdown), so the
# results file decides.
eval timeout 1200 $x mono "$runner" "$out/GolfScore.Tests.dll" -parallel none -noappdomain -xml "$out/results.xml" "$@" || true
python3 - "$out/results.xml" <<'PY'
import sys, xml.etree.ElementTree as E
a = E.parse(sys.argv[1]).getroot().find("assembly")
t, f, s = (int(a.get(k)) for k in ("total", "failed", "skipped"))
f += int(a.get("errors"))
print(f"tests: {t - f - s} passed, {f} failed, {s} skipped")
sys.exit(1 if f or not t else 0)
PY
