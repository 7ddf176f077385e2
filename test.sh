#!/usr/bin/env bash
# Builds every project and runs the NUnit tests under Mono (Xvfb for the Windows Forms parts).
set -e
cd "$(dirname "$0")"
dotnet build CriminalComplaint.sln -nologo -v q
runner=~/.nuget/packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe
set +e
# In the runner's own process: under Mono a separate test agent can die while it is being stopped,
# which fails the run or leaves it hanging; the timeout ends a run that hangs all the same.
timeout -k 10 1200 xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" 001_CriminalComplaint/tests/bin/Debug/net48/CriminalComplaint.Tests.dll --inprocess --noresult --labels=Before | tee /tmp/cc-test.log
rc=${PIPESTATUS[0]}
set -e
summary=$(grep -m1 "Test Count:" /tmp/cc-test.log || true)
passed=$(sed -n 's/.*Passed: \([0-9]*\).*/\1/p' <<<"$summary")
failed=$(sed -n 's/.*Failed: \([0-9]*\).*/\1/p' <<<"$summary")
echo "${passed:-0} passed, ${failed:-0} failed"
exit $rc
