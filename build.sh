#!/usr/bin/env bash
# ./build.sh test   builds everything and runs the tests (under Xvfb)
# ./build.sh start  builds and starts Club.exe under Xvfb (stand-ins from stubs/ on the PATH)
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1
case "${1:-test}" in
  test)
    dotnet build tests/Club.Tests/Club.Tests.vbproj -c Release -nologo -v q
    runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
    out=tests/Club.Tests/bin/Release/net48
    set +e
    xvfb-run -a mono "$runner" "$out/Club.Tests.dll" -xml "$out/results.xml" -noshadow
    rc=$?
    set -e
    python3 - "$out/results.xml" <<'PY'
import sys, xml.etree.ElementTree as E
a = E.parse(sys.argv[1]).getroot().find("assembly")
print(f"{a.get('passed')} passed, {int(a.get('failed')) + int(a.get('errors', 0))} failed, {a.get('skipped')} skipped")
PY
    exit $rc ;;
  start)
    dotnet build 001_Club/src/Club.vbproj -c Release -nologo -v q
    # Calc.exe and rundll32.exe stand-ins, found on the PATH by Shell (Mono runs an executable .exe with mono)
    for p in Calc rundll32; do dotnet build stubs/$p/$p.vbproj -c Release -nologo -v q -o stubs/bin; done
    chmod +x stubs/bin/*.exe
    export PATH="$PWD/stubs/bin:$PATH"
    cd 001_Club/src/bin/Release/net48
    exec xvfb-run -a -s "-screen 0 1280x1024x24" mono Club.exe ;;
esac
