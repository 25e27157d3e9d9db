#!/bin/bash
# Builds everything and runs every test: bash test.sh
# Starts the SQL Server stand-in (stubs/SqlServer/start.sh) first; runs the WinForms tests under Xvfb.
set -e
cd "$(dirname "$0")"
bash stubs/SqlServer/start.sh
for p in 001_part/tests/PartTests.vbproj 002_VelnovikJdataGridView/example/Example.csproj 002_VelnovikJdataGridView/tests/Tests.csproj; do
  dotnet build "$p" --nologo -v q -clp:ErrorsOnly
done
runner=$(dotnet nuget locals global-packages -l | sed 's/^[^:]*: //')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
export PATH=$PWD/stubs/bin:$PATH MONO_IOMAP=all
rm -rf test-results && mkdir test-results
status=0
for t in 001_part/tests/bin/Debug/net48/PartTests.dll 002_VelnovikJdataGridView/tests/bin/Debug/net48/Tests.dll; do
  xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" "$t" -parallel none -noappdomain -xml "test-results/$(basename "$t" .dll).xml" || status=1
done
python3 - <<'PY'
import glob, xml.etree.ElementTree as ET
a = [ET.parse(f).getroot().find('assembly') for f in glob.glob('test-results/*.xml')]
print(f"{sum(int(x.get('passed')) for x in a)} passed, {sum(int(x.get('failed')) + int(x.get('errors', 0)) for x in a)} failed")
PY
exit $status
