#!/bin/bash
# Builds everything and runs every test: bash test.sh
# Starts the SQL Server stand-in (stubs/SqlServer/start.sh) first; runs the WinForms tests under Xvfb.
set -e
cd "$(dirname "$0")"
# One Xvfb for all the test runs: xvfb-run per run can lose the race for a display number and run without one.
[ -n "$TEST_SH_XVFB" ] || TEST_SH_XVFB=1 exec xvfb-run -a -s "-screen 0 1280x1024x24" bash test.sh
bash stubs/SqlServer/start.sh
for p in 001_part/tests/PartTests.vbproj 002_VelnovikJdataGridView/example/Example.csproj 002_VelnovikJdataGridView/tests/Tests.csproj; do
  dotnet build "$p" --nologo -v q -clp:ErrorsOnly
done
runner=$(dotnet nuget locals global-packages -l | sed 's/^[^:]*: //')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
export PATH=$PWD/stubs/bin:$PATH MONO_IOMAP=all
rm -rf test-results && mkdir test-results
run() { timeout 1500 mono "$runner" "$@" -parallel none -noappdomain || true; }
# 数据库恢复 and closing the main window end the program, so their tests run in processes of their own.
run 001_part/tests/bin/Debug/net48/PartTests.dll -noclass PartTests.数据库Tests -noclass PartTests.关闭Tests -xml test-results/PartTests.xml
for c in 数据库 关闭; do run 001_part/tests/bin/Debug/net48/PartTests.dll -class PartTests.${c}Tests -xml test-results/$c.xml; done
run 002_VelnovikJdataGridView/tests/bin/Debug/net48/Tests.dll -xml test-results/Tests.xml
# Mono may crash while it tears down after the last test, so the results files decide.
python3 - <<'PY'
import glob, sys, xml.etree.ElementTree as ET
a = [ET.parse(f).getroot().find('assembly') for f in glob.glob('test-results/*.xml')]
passed = sum(int(x.get('passed')) for x in a)
failed = sum(int(x.get('failed')) + int(x.get('errors', 0)) for x in a) + 4 - len(a)
print(f"{passed} passed, {failed} failed")
sys.exit(1 if failed else 0)
PY
