#!/bin/bash
# Builds everything, then runs the tests under a HOME of their own (Mono keeps the registry
# there) and prints "N passed, N failed". Needs an X display (xvfb-run).
set -e
cd "$(dirname "$0")/.."
dotnet build YDdrjt.sln -v q -nologo
packages=$(dotnet nuget locals global-packages -l | sed "s/^global-packages: //")
runner="$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
export HOME=$(mktemp -d) MONO_IOMAP=all
set +e
mono "$runner" bin/Tests.exe -noshadow -parallel none -xml "$HOME/results.xml" "$@"
pkill -f "$PWD/bin/YDdrjt01.exe"   # a preview that a failed test left open
python3 - "$HOME/results.xml" <<'PY'
import sys, xml.etree.ElementTree as ET
a = ET.parse(sys.argv[1]).getroot().find("assembly")
print(f"{a.get('passed')} passed, {int(a.get('failed')) + int(a.get('errors', 0))} failed")
sys.exit(1 if int(a.get('failed')) + int(a.get('errors', 0)) else 0)
PY
